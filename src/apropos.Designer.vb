<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Apropos
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.label1 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.label4 = New System.Windows.Forms.Label
        Me.label5 = New System.Windows.Forms.Label
        Me.NoVersion = New System.Windows.Forms.Label
        Me.linkLabel1 = New System.Windows.Forms.LinkLabel
        Me.linkLabel2 = New System.Windows.Forms.LinkLabel
        Me.label6 = New System.Windows.Forms.Label
        Me.linkLabel3 = New System.Windows.Forms.LinkLabel
        Me.label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(53, 110)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(58, 16)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Auteur :"
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(53, 87)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(58, 16)
        Me.label2.TabIndex = 0
        Me.label2.Text = "Version :"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Trebuchet MS", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(12, 9)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(239, 54)
        Me.label3.TabIndex = 1
        Me.label3.Text = "QuadaRio"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(117, 109)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(128, 16)
        Me.label4.TabIndex = 2
        Me.label4.Text = "©2011 Alex Exemple"
        '
        'label5
        '
        Me.label5.Location = New System.Drawing.Point(53, 133)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(58, 16)
        Me.label5.TabIndex = 0
        Me.label5.Text = "Site web :"
        '
        'NoVersion
        '
        Me.NoVersion.Location = New System.Drawing.Point(117, 87)
        Me.NoVersion.Name = "NoVersion"
        Me.NoVersion.Size = New System.Drawing.Size(91, 16)
        Me.NoVersion.TabIndex = 2
        Me.NoVersion.Text = "0.0.0000.0000"
        '
        'linkLabel1
        '
        Me.linkLabel1.Location = New System.Drawing.Point(117, 133)
        Me.linkLabel1.Name = "linkLabel1"
        Me.linkLabel1.Size = New System.Drawing.Size(82, 16)
        Me.linkLabel1.TabIndex = 3
        Me.linkLabel1.TabStop = True
        Me.linkLabel1.Text = "siteauteur.example"
        AddHandler Me.linkLabel1.LinkClicked, AddressOf Me.LinkLabel1LinkClicked
        '
        'linkLabel2
        '
        Me.linkLabel2.Location = New System.Drawing.Point(117, 155)
        Me.linkLabel2.Name = "linkLabel2"
        Me.linkLabel2.Size = New System.Drawing.Size(82, 16)
        Me.linkLabel2.TabIndex = 5
        Me.linkLabel2.TabStop = True
        Me.linkLabel2.Text = "CC-BY-SA 3.0"
        AddHandler Me.linkLabel2.LinkClicked, AddressOf Me.LinkLabel2LinkClicked
        '
        'label6
        '
        Me.label6.Location = New System.Drawing.Point(53, 155)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(58, 16)
        Me.label6.TabIndex = 4
        Me.label6.Text = "Licence :"
        '
        'linkLabel3
        '
        Me.linkLabel3.Location = New System.Drawing.Point(117, 180)
        Me.linkLabel3.Name = "linkLabel3"
        Me.linkLabel3.Size = New System.Drawing.Size(82, 16)
        Me.linkLabel3.TabIndex = 7
        Me.linkLabel3.TabStop = True
        Me.linkLabel3.Text = "sitemap.org"
        AddHandler Me.linkLabel3.LinkClicked, AddressOf Me.LinkLabel3LinkClicked
        '
        'label7
        '
        Me.label7.Location = New System.Drawing.Point(53, 180)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(58, 16)
        Me.label7.TabIndex = 6
        Me.label7.Text = "Sitemap :"
        '
        'Apropos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(263, 233)
        Me.Controls.Add(Me.linkLabel3)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.linkLabel2)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.linkLabel1)
        Me.Controls.Add(Me.NoVersion)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Apropos"
        Me.Opacity = 0.9
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "À propos..."
        Me.ResumeLayout(False)

    End Sub

    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private label4 As System.Windows.Forms.Label
    Private label5 As System.Windows.Forms.Label
    Private NoVersion As System.Windows.Forms.Label
    Private linkLabel1 As System.Windows.Forms.LinkLabel
    Private linkLabel2 As System.Windows.Forms.LinkLabel
    Private label6 As System.Windows.Forms.Label
    Private linkLabel3 As System.Windows.Forms.LinkLabel
    Private label7 As System.Windows.Forms.Label
End Class
