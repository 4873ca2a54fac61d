Partial Class Principale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principale))
        Me.BarreDeStatus = New System.Windows.Forms.StatusStrip
        Me.TexteStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.Progression = New System.Windows.Forms.ToolStripProgressBar
        Me.MenuPrincipal = New System.Windows.Forms.MenuStrip
        Me.MenuFichier = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuNouveau = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuExporter = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuImporter = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSupprimer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuQuitter = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOutils = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuAide = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuÀpropos = New System.Windows.Forms.ToolStripMenuItem
        Me.ListeDesFichiers = New System.Windows.Forms.ListBox
        Me.MenuDroitSurListe = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MenuRetirerDeLaListe = New System.Windows.Forms.ToolStripMenuItem
        Me.TexteURL = New System.Windows.Forms.TextBox
        Me.label1 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.TexteDossierLocal = New System.Windows.Forms.TextBox
        Me.BoutonChoisir = New System.Windows.Forms.Button
        Me.label3 = New System.Windows.Forms.Label
        Me.TypeHTM = New System.Windows.Forms.CheckBox
        Me.TypeGIF = New System.Windows.Forms.CheckBox
        Me.TypeJPG = New System.Windows.Forms.CheckBox
        Me.TypePHP = New System.Windows.Forms.CheckBox
        Me.TypePDF = New System.Windows.Forms.CheckBox
        Me.TypePNG = New System.Windows.Forms.CheckBox
        Me.ConstruirePlan = New System.Windows.Forms.Button
        Me.SélectionneurDeDossier = New System.Windows.Forms.FolderBrowserDialog
        Me.UTF8 = New System.Windows.Forms.RadioButton
        Me.ISO_8859_1 = New System.Windows.Forms.RadioButton
        Me.TypeASP = New System.Windows.Forms.CheckBox
        Me.TypeSWF = New System.Windows.Forms.CheckBox
        Me.label4 = New System.Windows.Forms.Label
        Me.SélecteurSite = New System.Windows.Forms.ComboBox
        Me.TypeIndex = New System.Windows.Forms.CheckBox
        Me.BarreDeStatus.SuspendLayout()
        Me.MenuPrincipal.SuspendLayout()
        Me.MenuDroitSurListe.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarreDeStatus
        '
        Me.BarreDeStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TexteStatus, Me.Progression})
        Me.BarreDeStatus.Location = New System.Drawing.Point(0, 539)
        Me.BarreDeStatus.Name = "BarreDeStatus"
        Me.BarreDeStatus.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.BarreDeStatus.Size = New System.Drawing.Size(781, 22)
        Me.BarreDeStatus.TabIndex = 0
        Me.BarreDeStatus.Text = "statusStrip1"
        '
        'TexteStatus
        '
        Me.TexteStatus.AutoSize = False
        Me.TexteStatus.Font = New System.Drawing.Font("Trebuchet MS", 8.5!)
        Me.TexteStatus.Name = "TexteStatus"
        Me.TexteStatus.Size = New System.Drawing.Size(250, 17)
        Me.TexteStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Progression
        '
        Me.Progression.Name = "Progression"
        Me.Progression.Size = New System.Drawing.Size(300, 16)
        '
        'MenuPrincipal
        '
        Me.MenuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFichier, Me.MenuOutils, Me.MenuAide})
        Me.MenuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.MenuPrincipal.Name = "MenuPrincipal"
        Me.MenuPrincipal.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuPrincipal.Size = New System.Drawing.Size(781, 24)
        Me.MenuPrincipal.TabIndex = 0
        Me.MenuPrincipal.Text = "menuStrip1"
        '
        'MenuFichier
        '
        Me.MenuFichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNouveau, Me.MenuExporter, Me.MenuImporter, Me.MenuSupprimer, Me.MenuQuitter})
        Me.MenuFichier.Name = "MenuFichier"
        Me.MenuFichier.Size = New System.Drawing.Size(58, 20)
        Me.MenuFichier.Text = "&Fichier"
        '
        'MenuNouveau
        '
        Me.MenuNouveau.Name = "MenuNouveau"
        Me.MenuNouveau.Size = New System.Drawing.Size(262, 22)
        Me.MenuNouveau.Text = "Nouveau site..."
        AddHandler Me.MenuNouveau.Click, AddressOf Me.MenuNouveauClick
        '
        'MenuExporter
        '
        Me.MenuExporter.Name = "MenuExporter"
        Me.MenuExporter.Size = New System.Drawing.Size(262, 22)
        Me.MenuExporter.Text = "Exporter les données du site..."
        '
        'MenuImporter
        '
        Me.MenuImporter.Name = "MenuImporter"
        Me.MenuImporter.Size = New System.Drawing.Size(262, 22)
        Me.MenuImporter.Text = "Importer les données d'un site..."
        '
        'MenuSupprimer
        '
        Me.MenuSupprimer.Name = "MenuSupprimer"
        Me.MenuSupprimer.Size = New System.Drawing.Size(262, 22)
        Me.MenuSupprimer.Text = "Supprimer le site"
        '
        'MenuQuitter
        '
        Me.MenuQuitter.Name = "MenuQuitter"
        Me.MenuQuitter.Size = New System.Drawing.Size(262, 22)
        Me.MenuQuitter.Text = "Quitter"
        AddHandler Me.MenuQuitter.Click, AddressOf Me.MenuQuitterClick
        '
        'MenuOutils
        '
        Me.MenuOutils.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuOptions})
        Me.MenuOutils.Name = "MenuOutils"
        Me.MenuOutils.Size = New System.Drawing.Size(52, 20)
        Me.MenuOutils.Text = "&Outils"
        '
        'MenuOptions
        '
        Me.MenuOptions.Name = "MenuOptions"
        Me.MenuOptions.Size = New System.Drawing.Size(131, 22)
        Me.MenuOptions.Text = "O&ptions..."
        AddHandler Me.MenuOptions.Click, AddressOf Me.MenuOptionsClick
        '
        'MenuAide
        '
        Me.MenuAide.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuÀpropos})
        Me.MenuAide.Name = "MenuAide"
        Me.MenuAide.Size = New System.Drawing.Size(26, 20)
        Me.MenuAide.Text = "?"
        '
        'MenuÀpropos
        '
        Me.MenuÀpropos.Name = "MenuÀpropos"
        Me.MenuÀpropos.Size = New System.Drawing.Size(139, 22)
        Me.MenuÀpropos.Text = "À &propos..."
        AddHandler Me.MenuÀpropos.Click, AddressOf Me.MenuÀproposClick
        '
        'ListeDesFichiers
        '
        Me.ListeDesFichiers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListeDesFichiers.ContextMenuStrip = Me.MenuDroitSurListe
        Me.ListeDesFichiers.FormattingEnabled = True
        Me.ListeDesFichiers.HorizontalScrollbar = True
        Me.ListeDesFichiers.IntegralHeight = False
        Me.ListeDesFichiers.Location = New System.Drawing.Point(14, 112)
        Me.ListeDesFichiers.Name = "ListeDesFichiers"
        Me.ListeDesFichiers.ScrollAlwaysVisible = True
        Me.ListeDesFichiers.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListeDesFichiers.Size = New System.Drawing.Size(752, 421)
        Me.ListeDesFichiers.TabIndex = 15
        '
        'MenuDroitSurListe
        '
        Me.MenuDroitSurListe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRetirerDeLaListe})
        Me.MenuDroitSurListe.Name = "contextMenuStrip1"
        Me.MenuDroitSurListe.Size = New System.Drawing.Size(175, 26)
        '
        'MenuRetirerDeLaListe
        '
        Me.MenuRetirerDeLaListe.Name = "MenuRetirerDeLaListe"
        Me.MenuRetirerDeLaListe.Size = New System.Drawing.Size(174, 22)
        Me.MenuRetirerDeLaListe.Text = "Retirer de la liste"
        AddHandler Me.MenuRetirerDeLaListe.Click, AddressOf Me.MenuRetirerDeLaListeClick
        '
        'TexteURL
        '
        Me.TexteURL.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TexteURL.Location = New System.Drawing.Point(108, 27)
        Me.TexteURL.Name = "TexteURL"
        Me.TexteURL.Size = New System.Drawing.Size(214, 21)
        Me.TexteURL.TabIndex = 3
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(12, 30)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(90, 23)
        Me.label1.TabIndex = 2
        Me.label1.Text = "URL :   http://"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 57)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(90, 23)
        Me.label2.TabIndex = 4
        Me.label2.Text = "Dossier local :"
        '
        'TexteDossierLocal
        '
        Me.TexteDossierLocal.Location = New System.Drawing.Point(108, 54)
        Me.TexteDossierLocal.Name = "TexteDossierLocal"
        Me.TexteDossierLocal.ReadOnly = True
        Me.TexteDossierLocal.Size = New System.Drawing.Size(358, 21)
        Me.TexteDossierLocal.TabIndex = 1
        '
        'BoutonChoisir
        '
        Me.BoutonChoisir.Location = New System.Drawing.Point(474, 54)
        Me.BoutonChoisir.Name = "BoutonChoisir"
        Me.BoutonChoisir.Size = New System.Drawing.Size(79, 22)
        Me.BoutonChoisir.TabIndex = 5
        Me.BoutonChoisir.Text = "Choisir..."
        Me.BoutonChoisir.UseVisualStyleBackColor = True
        AddHandler Me.BoutonChoisir.Click, AddressOf Me.BoutonChoisirClick
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 86)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(106, 23)
        Me.label3.TabIndex = 6
        Me.label3.Text = "Types à inclure :"
        '
        'TypeHTM
        '
        Me.TypeHTM.Checked = True
        Me.TypeHTM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypeHTM.Location = New System.Drawing.Point(198, 81)
        Me.TypeHTM.Name = "TypeHTM"
        Me.TypeHTM.Size = New System.Drawing.Size(52, 24)
        Me.TypeHTM.TabIndex = 7
        Me.TypeHTM.Text = ".htm"
        Me.TypeHTM.UseVisualStyleBackColor = True
        AddHandler Me.TypeHTM.CheckedChanged, AddressOf Me.TypeHTMCheckedChanged
        '
        'TypeGIF
        '
        Me.TypeGIF.Location = New System.Drawing.Point(488, 81)
        Me.TypeGIF.Name = "TypeGIF"
        Me.TypeGIF.Size = New System.Drawing.Size(52, 24)
        Me.TypeGIF.TabIndex = 12
        Me.TypeGIF.Text = ".gif"
        Me.TypeGIF.UseVisualStyleBackColor = True
        AddHandler Me.TypeGIF.CheckedChanged, AddressOf Me.TypeGIFCheckedChanged
        '
        'TypeJPG
        '
        Me.TypeJPG.Location = New System.Drawing.Point(372, 81)
        Me.TypeJPG.Name = "TypeJPG"
        Me.TypeJPG.Size = New System.Drawing.Size(52, 24)
        Me.TypeJPG.TabIndex = 10
        Me.TypeJPG.Text = ".jpg"
        Me.TypeJPG.UseVisualStyleBackColor = True
        AddHandler Me.TypeJPG.CheckedChanged, AddressOf Me.TypeJPGCheckedChanged
        '
        'TypePHP
        '
        Me.TypePHP.Location = New System.Drawing.Point(256, 81)
        Me.TypePHP.Name = "TypePHP"
        Me.TypePHP.Size = New System.Drawing.Size(52, 24)
        Me.TypePHP.TabIndex = 8
        Me.TypePHP.Text = ".php"
        Me.TypePHP.UseVisualStyleBackColor = True
        AddHandler Me.TypePHP.CheckedChanged, AddressOf Me.TypePHPCheckedChanged
        '
        'TypePDF
        '
        Me.TypePDF.Location = New System.Drawing.Point(546, 81)
        Me.TypePDF.Name = "TypePDF"
        Me.TypePDF.Size = New System.Drawing.Size(52, 24)
        Me.TypePDF.TabIndex = 14
        Me.TypePDF.Text = ".pdf"
        Me.TypePDF.UseVisualStyleBackColor = True
        AddHandler Me.TypePDF.CheckedChanged, AddressOf Me.TypePDFCheckedChanged
        '
        'TypePNG
        '
        Me.TypePNG.Location = New System.Drawing.Point(430, 81)
        Me.TypePNG.Name = "TypePNG"
        Me.TypePNG.Size = New System.Drawing.Size(52, 24)
        Me.TypePNG.TabIndex = 13
        Me.TypePNG.Text = ".png"
        Me.TypePNG.UseVisualStyleBackColor = True
        AddHandler Me.TypePNG.CheckedChanged, AddressOf Me.TypePNGCheckedChanged
        '
        'ConstruirePlan
        '
        Me.ConstruirePlan.Location = New System.Drawing.Point(647, 27)
        Me.ConstruirePlan.Name = "ConstruirePlan"
        Me.ConstruirePlan.Size = New System.Drawing.Size(82, 49)
        Me.ConstruirePlan.TabIndex = 16
        Me.ConstruirePlan.Text = "Contruire le plan"
        Me.ConstruirePlan.UseVisualStyleBackColor = True
        AddHandler Me.ConstruirePlan.Click, AddressOf Me.ConstruirePlanClick
        '
        'SélectionneurDeDossier
        '
        Me.SélectionneurDeDossier.ShowNewFolderButton = False
        '
        'UTF8
        '
        Me.UTF8.Appearance = System.Windows.Forms.Appearance.Button
        Me.UTF8.Location = New System.Drawing.Point(559, 54)
        Me.UTF8.Name = "UTF8"
        Me.UTF8.Size = New System.Drawing.Size(82, 22)
        Me.UTF8.TabIndex = 18
        Me.UTF8.Text = "UTF-8"
        Me.UTF8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UTF8.UseVisualStyleBackColor = True
        '
        'ISO_8859_1
        '
        Me.ISO_8859_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ISO_8859_1.Checked = True
        Me.ISO_8859_1.Location = New System.Drawing.Point(559, 27)
        Me.ISO_8859_1.Name = "ISO_8859_1"
        Me.ISO_8859_1.Size = New System.Drawing.Size(82, 22)
        Me.ISO_8859_1.TabIndex = 19
        Me.ISO_8859_1.TabStop = True
        Me.ISO_8859_1.Text = "ISO-8859-1"
        Me.ISO_8859_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ISO_8859_1.UseVisualStyleBackColor = True
        '
        'TypeASP
        '
        Me.TypeASP.Location = New System.Drawing.Point(314, 81)
        Me.TypeASP.Name = "TypeASP"
        Me.TypeASP.Size = New System.Drawing.Size(52, 24)
        Me.TypeASP.TabIndex = 20
        Me.TypeASP.Text = ".asp"
        Me.TypeASP.UseVisualStyleBackColor = True
        AddHandler Me.TypeASP.CheckedChanged, AddressOf Me.TypeASPCheckedChanged
        '
        'TypeSWF
        '
        Me.TypeSWF.Location = New System.Drawing.Point(604, 81)
        Me.TypeSWF.Name = "TypeSWF"
        Me.TypeSWF.Size = New System.Drawing.Size(52, 24)
        Me.TypeSWF.TabIndex = 21
        Me.TypeSWF.Text = ".swf"
        Me.TypeSWF.UseVisualStyleBackColor = True
        AddHandler Me.TypeSWF.CheckedChanged, AddressOf Me.TypeSWFCheckedChanged
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(481, 30)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(72, 17)
        Me.label4.TabIndex = 22
        Me.label4.Text = "Encodage :"
        '
        'SélecteurSite
        '
        Me.SélecteurSite.FormattingEnabled = True
        Me.SélecteurSite.Location = New System.Drawing.Point(328, 27)
        Me.SélecteurSite.Name = "SélecteurSite"
        Me.SélecteurSite.Size = New System.Drawing.Size(138, 21)
        Me.SélecteurSite.TabIndex = 23
        '
        'TypeIndex
        '
        Me.TypeIndex.Checked = True
        Me.TypeIndex.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypeIndex.Location = New System.Drawing.Point(124, 81)
        Me.TypeIndex.Name = "TypeIndex"
        Me.TypeIndex.Size = New System.Drawing.Size(68, 24)
        Me.TypeIndex.TabIndex = 24
        Me.TypeIndex.Text = "index.*"
        Me.TypeIndex.UseVisualStyleBackColor = True
        AddHandler Me.TypeIndex.CheckedChanged, AddressOf Me.TypeIndexCheckedChanged
        '
        'Principale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 561)
        Me.Controls.Add(Me.TypeIndex)
        Me.Controls.Add(Me.SélecteurSite)
        Me.Controls.Add(Me.TypeSWF)
        Me.Controls.Add(Me.TypeASP)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.UTF8)
        Me.Controls.Add(Me.ListeDesFichiers)
        Me.Controls.Add(Me.TypePNG)
        Me.Controls.Add(Me.ISO_8859_1)
        Me.Controls.Add(Me.TypePDF)
        Me.Controls.Add(Me.TypeJPG)
        Me.Controls.Add(Me.BarreDeStatus)
        Me.Controls.Add(Me.TypeGIF)
        Me.Controls.Add(Me.TexteDossierLocal)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.MenuPrincipal)
        Me.Controls.Add(Me.TexteURL)
        Me.Controls.Add(Me.TypeHTM)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.TypePHP)
        Me.Controls.Add(Me.ConstruirePlan)
        Me.Controls.Add(Me.BoutonChoisir)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuPrincipal
        Me.MinimumSize = New System.Drawing.Size(625, 425)
        Me.Name = "Principale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuadaRio"
        AddHandler Load, AddressOf Me.PrincipaleLoad
        AddHandler FormClosing, AddressOf Me.PrincipaleFormClosing
        Me.BarreDeStatus.ResumeLayout(False)
        Me.BarreDeStatus.PerformLayout()
        Me.MenuPrincipal.ResumeLayout(False)
        Me.MenuPrincipal.PerformLayout()
        Me.MenuDroitSurListe.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private TypeIndex As System.Windows.Forms.CheckBox
    Private SélecteurSite As System.Windows.Forms.ComboBox
    Private MenuSupprimer As System.Windows.Forms.ToolStripMenuItem
    Private label4 As System.Windows.Forms.Label
    Private Progression As System.Windows.Forms.ToolStripProgressBar
    Private MenuFichier As System.Windows.Forms.ToolStripMenuItem
    Private MenuNouveau As System.Windows.Forms.ToolStripMenuItem
    Private MenuExporter As System.Windows.Forms.ToolStripMenuItem
    Private MenuImporter As System.Windows.Forms.ToolStripMenuItem
    Private MenuQuitter As System.Windows.Forms.ToolStripMenuItem
    Private MenuOutils As System.Windows.Forms.ToolStripMenuItem
    Private MenuOptions As System.Windows.Forms.ToolStripMenuItem
    Private MenuAide As System.Windows.Forms.ToolStripMenuItem
    Private MenuÀpropos As System.Windows.Forms.ToolStripMenuItem
    Private TypeSWF As System.Windows.Forms.CheckBox
    Private TypeASP As System.Windows.Forms.CheckBox
    Private ISO_8859_1 As System.Windows.Forms.RadioButton
    Private UTF8 As System.Windows.Forms.RadioButton
    Private MenuRetirerDeLaListe As System.Windows.Forms.ToolStripMenuItem
    Private ConstruirePlan As System.Windows.Forms.Button
    Private TypeHTM As System.Windows.Forms.CheckBox
    Private TypeGIF As System.Windows.Forms.CheckBox
    Private TypeJPG As System.Windows.Forms.CheckBox
    Private TypePHP As System.Windows.Forms.CheckBox
    Private TypePDF As System.Windows.Forms.CheckBox
    Private TypePNG As System.Windows.Forms.CheckBox
    Private TexteStatus As System.Windows.Forms.ToolStripStatusLabel
    Private BarreDeStatus As System.Windows.Forms.StatusStrip
    Private ListeDesFichiers As System.Windows.Forms.ListBox
    Private SélectionneurDeDossier As System.Windows.Forms.FolderBrowserDialog
    Private MenuPrincipal As System.Windows.Forms.MenuStrip
    Private TexteURL As System.Windows.Forms.TextBox
    Private TexteDossierLocal As System.Windows.Forms.TextBox
    Private BoutonChoisir As System.Windows.Forms.Button
    Private MenuDroitSurListe As System.Windows.Forms.ContextMenuStrip
	Private label3 As System.Windows.Forms.Label
	Private label2 As System.Windows.Forms.Label
	Private label1 As System.Windows.Forms.Label
End Class
