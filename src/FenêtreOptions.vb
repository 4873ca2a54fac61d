Partial Public Class FenêtreOptions
    ''' <summary>
    ''' Fills the controls from Principale.Options. Only Renommer is read here: when it is False,
    ''' the Écraser button is checked whatever Options.Écraser holds.
    ''' </summary>
    Sub FenêtreOptionsLoad(ByVal sender As Object, ByVal e As EventArgs)
        Dim ÉléPrécédAct As Integer

        TextÀajouter.Text = ""
        DossierLocal.Text = Principale.Options.DossierLocalParDéfaut
        DomaineParDéfaut.Text = Principale.Options.DomaineParDéfaut

        If Principale.Options.Renommer = True Then
            BoutonRadialRenommer.Checked = True
        Else : BoutonRadialÉcraser.Checked = True
        End If

        ' The list is cleared first, so reopening the window does not add the stored entries a
        ' second time.
        ListeDesExclusions.Items.Clear()
        For ÉléPrécédAct = 1 To Principale.Options.ListeDesExclusions.Length
            ListeDesExclusions.Items.Add(Principale.Options.ListeDesExclusions(ÉléPrécédAct - 1))
        Next

    End Sub

    Sub BoutonFermerClick(ByVal sender As Object, ByVal e As EventArgs)
        ' False tells the caller that the dialog was closed without applying anything.
        Principale.Options.OptionsModifiées = False
        Me.Close()
    End Sub

    Sub MenuSupprimerDeLaListeClick(ByVal sender As Object, ByVal e As EventArgs)

        ' The last selected item goes first, so the other selected items keep their index (Mono
        ' does not shift the selection); the call repeats until nothing is selected.
        Dim IndexDeLaSelec As Integer = ListeDesExclusions.SelectedIndices.Cast(Of Integer).DefaultIfEmpty(-1).Max()
        If IndexDeLaSelec = -1 Then
            Exit Sub
        Else
            ' With items 1 and 3 selected, item 3 is removed first and then item 1. When nothing
            ' is selected, -1 stops the recursion.
            ListeDesExclusions.Items.RemoveAt(IndexDeLaSelec)
            MenuSupprimerDeLaListeClick(sender, e)
        End If
    End Sub

    Sub BoutonChoisirClick(ByVal sender As Object, ByVal e As EventArgs)

        ' The dialog starts at the current folder only when one is already entered.
        If Not DossierLocal.Text = "" Then
            SélectionneurDeDossier.SelectedPath = DossierLocal.Text
        End If

        ' Cancel leaves the folder text unchanged.
        If SélectionneurDeDossier.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        DossierLocal.Text = SélectionneurDeDossier.SelectedPath()

    End Sub

    Sub BoutonAppliquerEtFermerClick(ByVal sender As Object, ByVal e As EventArgs)

        Dim ÉléPrécédAct As Integer

        ' Accented letters are replaced by plain ones before saving, so "Café" becomes "Cafe".
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("é", "e")
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("è", "e")
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("ê", "e")
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("ë", "e")
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("à", "a")
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Replace("ç", "c")
        ' Spaces and slashes are trimmed from both ends only, so " /exemple.fr/ " becomes
        ' "exemple.fr".
        DomaineParDéfaut.Text = DomaineParDéfaut.Text.Trim(" "c, "/"c)

        Principale.Options.DomaineParDéfaut = DomaineParDéfaut.Text
        Principale.Options.DossierLocalParDéfaut = DossierLocal.Text
        Principale.Options.Renommer = BoutonRadialRenommer.Checked
        Principale.Options.Écraser = BoutonRadialÉcraser.Checked

        ' The array is resized to the item count, so entries removed in the window also drop from
        ' the stored array. A Nothing array becomes a new one.
        Array.Resize(Principale.Options.ListeDesExclusions, ListeDesExclusions.Items.Count)
        For ÉléPrécédAct = 1 To ListeDesExclusions.Items.Count
            Principale.Options.ListeDesExclusions(ÉléPrécédAct - 1) = Convert.ToString(ListeDesExclusions.Items(ÉléPrécédAct - 1))
        Next

        ' True tells the caller to read the new values back from Principale.Options.
        Principale.Options.OptionsModifiées = True
        Me.Close()

    End Sub

    Sub BoutonAjouterClick(ByVal sender As Object, ByVal e As EventArgs)
        ' An empty entry would be found in every path and leave every file out.
        If TextÀajouter.Text = "" Then Exit Sub
        ListeDesExclusions.Items.Add(TextÀajouter.Text)
        ' The box is emptied so that the next entry can be typed at once.
        TextÀajouter.Text = ""
    End Sub

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        Me.InitializeComponent()

        ' Ajoutez tout code d'initialisation après l'appel InitializeComponent
    End Sub
End Class

''' <summary>
''' Holds the options as public fields. Its exclusion array always has exactly as many elements as
''' the entries last applied.
''' </summary>
Public Class OptionStore 'Déclaration de la classe OptionStore

    'Déclaration des variables
    Public DomaineParDéfaut As String
    Public DossierLocalParDéfaut As String
    Public ListeDesExclusions() As String
    Public Renommer As Boolean
    Public Écraser As Boolean
    Public OptionsModifiées As Boolean

End Class
