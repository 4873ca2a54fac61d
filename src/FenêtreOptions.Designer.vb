Option Infer Off
Option Explicit On
Option Strict On


Partial Class FenêtreOptions
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Designer variable used to keep track of non-visual components.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	
	''' <summary>
	''' Disposes resources used by the form.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	Protected Overrides Sub Dispose(disposing As Boolean)
		If disposing Then
			If components IsNot Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	
	''' <summary>
	''' This method is required for Windows Forms designer support.
	''' Do not change the method contents inside the source code editor. The Forms designer might
	''' not be able to load this method if it was changed manually.
	''' </summary>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FenêtreOptions))
		Me.BoutonAppliquerEtFermer = New System.Windows.Forms.Button
		Me.BoutonFermer = New System.Windows.Forms.Button
		Me.ListeDesExclusions = New System.Windows.Forms.ListBox
		Me.contextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.MenuSupprimerDeLaListe = New System.Windows.Forms.ToolStripMenuItem
		Me.groupBox1 = New System.Windows.Forms.GroupBox
		Me.label3 = New System.Windows.Forms.Label
		Me.groupBox5 = New System.Windows.Forms.GroupBox
		Me.TextÀajouter = New System.Windows.Forms.TextBox
		Me.BoutonAjouter = New System.Windows.Forms.Button
		Me.groupBox2 = New System.Windows.Forms.GroupBox
		Me.label1 = New System.Windows.Forms.Label
		Me.DomaineParDéfaut = New System.Windows.Forms.TextBox
		Me.groupBox3 = New System.Windows.Forms.GroupBox
		Me.BoutonRadialRenommer = New System.Windows.Forms.RadioButton
		Me.BoutonRadialÉcraser = New System.Windows.Forms.RadioButton
		Me.label4 = New System.Windows.Forms.Label
		Me.groupBox4 = New System.Windows.Forms.GroupBox
		Me.BoutonChoisir = New System.Windows.Forms.Button
		Me.label2 = New System.Windows.Forms.Label
		Me.DossierLocal = New System.Windows.Forms.TextBox
		Me.SélectionneurDeDossier = New System.Windows.Forms.FolderBrowserDialog
		Me.groupBox6 = New System.Windows.Forms.GroupBox
		Me.contextMenuStrip1.SuspendLayout
		Me.groupBox1.SuspendLayout
		Me.groupBox5.SuspendLayout
		Me.groupBox2.SuspendLayout
		Me.groupBox3.SuspendLayout
		Me.groupBox4.SuspendLayout
		Me.SuspendLayout
		'
		'BoutonAppliquerEtFermer
		'
		Me.BoutonAppliquerEtFermer.Location = New System.Drawing.Point(288, 298)
		Me.BoutonAppliquerEtFermer.Name = "BoutonAppliquerEtFermer"
		Me.BoutonAppliquerEtFermer.Size = New System.Drawing.Size(109, 23)
		Me.BoutonAppliquerEtFermer.TabIndex = 0
		Me.BoutonAppliquerEtFermer.Text = "Appliquer et fermer"
		Me.BoutonAppliquerEtFermer.UseVisualStyleBackColor = true
		AddHandler Me.BoutonAppliquerEtFermer.Click, AddressOf Me.BoutonAppliquerEtFermerClick
		'
		'BoutonFermer
		'
		Me.BoutonFermer.Location = New System.Drawing.Point(207, 298)
		Me.BoutonFermer.Name = "BoutonFermer"
		Me.BoutonFermer.Size = New System.Drawing.Size(75, 23)
		Me.BoutonFermer.TabIndex = 1
		Me.BoutonFermer.Text = "Fermer"
		Me.BoutonFermer.UseVisualStyleBackColor = true
		AddHandler Me.BoutonFermer.Click, AddressOf Me.BoutonFermerClick
		'
		'ListeDesExclusions
		'
		Me.ListeDesExclusions.ContextMenuStrip = Me.contextMenuStrip1
		Me.ListeDesExclusions.FormattingEnabled = true
		Me.ListeDesExclusions.Location = New System.Drawing.Point(6, 19)
		Me.ListeDesExclusions.Name = "ListeDesExclusions"
		Me.ListeDesExclusions.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
		Me.ListeDesExclusions.Size = New System.Drawing.Size(264, 134)
		Me.ListeDesExclusions.TabIndex = 2
		'
		'contextMenuStrip1
		'
		Me.contextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSupprimerDeLaListe})
		Me.contextMenuStrip1.Name = "contextMenuStrip1"
		Me.contextMenuStrip1.Size = New System.Drawing.Size(196, 26)
		'
		'MenuSupprimerDeLaListe
		'
		Me.MenuSupprimerDeLaListe.Name = "MenuSupprimerDeLaListe"
		Me.MenuSupprimerDeLaListe.Size = New System.Drawing.Size(195, 22)
		Me.MenuSupprimerDeLaListe.Text = "Supprimer de la liste"
		AddHandler Me.MenuSupprimerDeLaListe.Click, AddressOf Me.MenuSupprimerDeLaListeClick
		'
		'groupBox1
		'
		Me.groupBox1.Controls.Add(Me.label3)
		Me.groupBox1.Controls.Add(Me.groupBox5)
		Me.groupBox1.Controls.Add(Me.ListeDesExclusions)
		Me.groupBox1.Location = New System.Drawing.Point(12, 130)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(515, 162)
		Me.groupBox1.TabIndex = 3
		Me.groupBox1.TabStop = false
		Me.groupBox1.Text = "Liste d'exclusions"
		'
		'label3
		'
		Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.label3.Font = New System.Drawing.Font("Trebuchet MS", 7!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.label3.Location = New System.Drawing.Point(276, 62)
		Me.label3.Name = "label3"
		Me.label3.Size = New System.Drawing.Size(233, 94)
		Me.label3.TabIndex = 4
		Me.label3.Text = resources.GetString("label3.Text")
		'
		'groupBox5
		'
		Me.groupBox5.Controls.Add(Me.TextÀajouter)
		Me.groupBox5.Controls.Add(Me.BoutonAjouter)
		Me.groupBox5.Location = New System.Drawing.Point(276, 9)
		Me.groupBox5.Name = "groupBox5"
		Me.groupBox5.Size = New System.Drawing.Size(233, 50)
		Me.groupBox5.TabIndex = 3
		Me.groupBox5.TabStop = false
		Me.groupBox5.Text = "Ajouter"
		'
		'TextÀajouter
		'
		Me.TextÀajouter.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
		Me.TextÀajouter.Location = New System.Drawing.Point(67, 20)
		Me.TextÀajouter.Name = "TextÀajouter"
		Me.TextÀajouter.Size = New System.Drawing.Size(160, 20)
		Me.TextÀajouter.TabIndex = 1
		'
		'BoutonAjouter
		'
		Me.BoutonAjouter.Font = New System.Drawing.Font("Arial", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
		Me.BoutonAjouter.Location = New System.Drawing.Point(7, 17)
		Me.BoutonAjouter.Name = "BoutonAjouter"
		Me.BoutonAjouter.Size = New System.Drawing.Size(54, 26)
		Me.BoutonAjouter.TabIndex = 0
		Me.BoutonAjouter.Text = "<<<<<"
		Me.BoutonAjouter.UseVisualStyleBackColor = true
		AddHandler Me.BoutonAjouter.Click, AddressOf Me.BoutonAjouterClick
		'
		'groupBox2
		'
		Me.groupBox2.Controls.Add(Me.label1)
		Me.groupBox2.Controls.Add(Me.DomaineParDéfaut)
		Me.groupBox2.Location = New System.Drawing.Point(12, 71)
		Me.groupBox2.Name = "groupBox2"
		Me.groupBox2.Size = New System.Drawing.Size(276, 53)
		Me.groupBox2.TabIndex = 4
		Me.groupBox2.TabStop = false
		Me.groupBox2.Text = "Domaine par défaut"
		'
		'label1
		'
		Me.label1.Location = New System.Drawing.Point(6, 22)
		Me.label1.Name = "label1"
		Me.label1.Size = New System.Drawing.Size(94, 17)
		Me.label1.TabIndex = 2
		Me.label1.Text = "Domaine :  http://"
		'
		'DomaineParDéfaut
		'
		Me.DomaineParDéfaut.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
		Me.DomaineParDéfaut.Location = New System.Drawing.Point(106, 19)
		Me.DomaineParDéfaut.Name = "DomaineParDéfaut"
		Me.DomaineParDéfaut.Size = New System.Drawing.Size(164, 20)
		Me.DomaineParDéfaut.TabIndex = 1
		'
		'groupBox3
		'
		Me.groupBox3.Controls.Add(Me.BoutonRadialRenommer)
		Me.groupBox3.Controls.Add(Me.BoutonRadialÉcraser)
		Me.groupBox3.Controls.Add(Me.label4)
		Me.groupBox3.Location = New System.Drawing.Point(294, 12)
		Me.groupBox3.Name = "groupBox3"
		Me.groupBox3.Size = New System.Drawing.Size(233, 53)
		Me.groupBox3.TabIndex = 5
		Me.groupBox3.TabStop = false
		Me.groupBox3.Text = "Sauvergarde"
		'
		'BoutonRadialRenommer
		'
		Me.BoutonRadialRenommer.Checked = true
		Me.BoutonRadialRenommer.Location = New System.Drawing.Point(143, 27)
		Me.BoutonRadialRenommer.Name = "BoutonRadialRenommer"
		Me.BoutonRadialRenommer.Size = New System.Drawing.Size(82, 21)
		Me.BoutonRadialRenommer.TabIndex = 2
		Me.BoutonRadialRenommer.TabStop = true
		Me.BoutonRadialRenommer.Text = "le renommer"
		Me.BoutonRadialRenommer.UseVisualStyleBackColor = true
		'
		'BoutonRadialÉcraser
		'
		Me.BoutonRadialÉcraser.Location = New System.Drawing.Point(143, 9)
		Me.BoutonRadialÉcraser.Name = "BoutonRadialÉcraser"
		Me.BoutonRadialÉcraser.Size = New System.Drawing.Size(67, 21)
		Me.BoutonRadialÉcraser.TabIndex = 1
		Me.BoutonRadialÉcraser.Text = "l'écraser"
		Me.BoutonRadialÉcraser.UseVisualStyleBackColor = true
		'
		'label4
		'
		Me.label4.Location = New System.Drawing.Point(1, 17)
		Me.label4.Name = "label4"
		Me.label4.Size = New System.Drawing.Size(136, 21)
		Me.label4.TabIndex = 0
		Me.label4.Text = "Si le fichier XML existe déjà"
		'
		'groupBox4
		'
		Me.groupBox4.Controls.Add(Me.BoutonChoisir)
		Me.groupBox4.Controls.Add(Me.label2)
		Me.groupBox4.Controls.Add(Me.DossierLocal)
		Me.groupBox4.Location = New System.Drawing.Point(12, 12)
		Me.groupBox4.Name = "groupBox4"
		Me.groupBox4.Size = New System.Drawing.Size(276, 53)
		Me.groupBox4.TabIndex = 6
		Me.groupBox4.TabStop = false
		Me.groupBox4.Text = "Dossier local par défaut"
		'
		'BoutonChoisir
		'
		Me.BoutonChoisir.Location = New System.Drawing.Point(205, 17)
		Me.BoutonChoisir.Name = "BoutonChoisir"
		Me.BoutonChoisir.Size = New System.Drawing.Size(65, 23)
		Me.BoutonChoisir.TabIndex = 3
		Me.BoutonChoisir.Text = "Choisir..."
		Me.BoutonChoisir.UseVisualStyleBackColor = true
		AddHandler Me.BoutonChoisir.Click, AddressOf Me.BoutonChoisirClick
		'
		'label2
		'
		Me.label2.Location = New System.Drawing.Point(6, 22)
		Me.label2.Name = "label2"
		Me.label2.Size = New System.Drawing.Size(48, 18)
		Me.label2.TabIndex = 2
		Me.label2.Text = "Dossier :"
		'
		'DossierLocal
		'
		Me.DossierLocal.BackColor = System.Drawing.SystemColors.Control
		Me.DossierLocal.Location = New System.Drawing.Point(60, 19)
		Me.DossierLocal.Name = "DossierLocal"
		Me.DossierLocal.ReadOnly = true
		Me.DossierLocal.Size = New System.Drawing.Size(139, 20)
		Me.DossierLocal.TabIndex = 1
		'
		'SélectionneurDeDossier
		'
		Me.SélectionneurDeDossier.ShowNewFolderButton = false
		'
		'groupBox6
		'
		Me.groupBox6.Location = New System.Drawing.Point(294, 71)
		Me.groupBox6.Name = "groupBox6"
		Me.groupBox6.Size = New System.Drawing.Size(233, 53)
		Me.groupBox6.TabIndex = 7
		Me.groupBox6.TabStop = false
		'
		'FenêtreOptions
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(539, 331)
		Me.ControlBox = false
		Me.Controls.Add(Me.groupBox6)
		Me.Controls.Add(Me.groupBox4)
		Me.Controls.Add(Me.groupBox3)
		Me.Controls.Add(Me.groupBox2)
		Me.Controls.Add(Me.groupBox1)
		Me.Controls.Add(Me.BoutonFermer)
		Me.Controls.Add(Me.BoutonAppliquerEtFermer)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = false
		Me.MinimizeBox = false
		Me.Name = "FenêtreOptions"
		Me.ShowIcon = false
		Me.ShowInTaskbar = false
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Options"
		AddHandler Load, AddressOf Me.FenêtreOptionsLoad
		Me.contextMenuStrip1.ResumeLayout(false)
		Me.groupBox1.ResumeLayout(false)
		Me.groupBox5.ResumeLayout(false)
		Me.groupBox5.PerformLayout
		Me.groupBox2.ResumeLayout(false)
		Me.groupBox2.PerformLayout
		Me.groupBox3.ResumeLayout(false)
		Me.groupBox4.ResumeLayout(false)
		Me.groupBox4.PerformLayout
		Me.ResumeLayout(false)
	End Sub
	Private groupBox6 As System.Windows.Forms.GroupBox
    Private SélectionneurDeDossier As System.Windows.Forms.FolderBrowserDialog
	Private BoutonRadialRenommer As System.Windows.Forms.RadioButton
	Private BoutonRadialÉcraser As System.Windows.Forms.RadioButton
	Private ListeDesExclusions As System.Windows.Forms.ListBox
    Private MenuSupprimerDeLaListe As System.Windows.Forms.ToolStripMenuItem
    Private contextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Private BoutonAppliquerEtFermer As System.Windows.Forms.Button
	Private TextÀajouter As System.Windows.Forms.TextBox
    Private DomaineParDéfaut As System.Windows.Forms.TextBox
    Private BoutonChoisir As System.Windows.Forms.Button
    Private DossierLocal As System.Windows.Forms.TextBox
    Private BoutonAjouter As System.Windows.Forms.Button
    Private label4 As System.Windows.Forms.Label
    Private BoutonFermer As System.Windows.Forms.Button
    Private label3 As System.Windows.Forms.Label
    Private groupBox5 As System.Windows.Forms.GroupBox
    Private label2 As System.Windows.Forms.Label
    Private groupBox4 As System.Windows.Forms.GroupBox
    Private label1 As System.Windows.Forms.Label
    Private groupBox3 As System.Windows.Forms.GroupBox
    Private groupBox2 As System.Windows.Forms.GroupBox
    Private groupBox1 As System.Windows.Forms.GroupBox
End Class
