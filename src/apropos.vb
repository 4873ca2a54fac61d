''' <summary>
''' Form that shows the running application's version and opens a fixed web page for each of three
''' link labels; the constructor fills the version label, and each handler only starts the page,
''' ignoring its sender and event arguments.
''' </summary>
Public Class Apropos

    Public Sub New()

        ' Cet appel de méthode est requis par le concepteur
        InitializeComponent()

        ' Ajoutez tout code d'initialisation après l'appel de InitializeComponent()
        NoVersion.Text = My.Application.Info.Version.ToString()

    End Sub


    Public Sub LinkLabel1LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        System.Diagnostics.Process.Start("http://siteauteur.example")

    End Sub


    Public Sub LinkLabel2LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens the page in whatever the system associates with web addresses.
        System.Diagnostics.Process.Start("http://creativecommons.org/licenses/by-sa/3.0/deed.fr_CA")

    End Sub

    Public Sub LinkLabel3LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.sitemaps.org/fr/index.php")

    End Sub
End Class
