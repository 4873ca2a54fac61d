' Builds a sitemap.xml from the files of a local web folder. Checked extension masks fill
' ListeDesFichiers from the whole folder tree, leaving out any path that contains an exclusion
' string. The build button then rewrites each entry as an escaped URL under the chosen domain.
' While doing so it stores each file's last-write time in Dates and its depth in Niveaux at the
' entry's index, and GénérerFormatXML reads both arrays by that same index, so the list must not
' change between the two steps. Options are saved as plain lines under the user's application data
' folder on closing and read back on loading.
Imports System.IO
Imports System.Text

Public Partial Class Principale
	
	Public Options As New OptionStore
	
	Private Àpropos As New Apropos
	Private FOptions As New FenêtreOptions
	
	Private AppDataPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
	''' <summary>
	''' Loading only checks that this file exists; EnregistreOptions creates both folders before
	''' writing it.
	''' </summary>
	Private FullPath As String = AppDataPath & "\Welvonia\QuadaRio\Options.sav"
	
	''' <summary>
	''' Filled by ConstruirePlanClick, one entry per list item; Niveaux holds the number of path
	''' segments below the chosen folder.
	''' </summary>
	Private Dates() As DateTime
	Private Niveaux() As Integer
	
	Public Sub New()
		InitializeComponent()
	End Sub
    Public Sub PrincipaleLoad(ByVal sender As Object, ByVal e As EventArgs)
        TexteStatus.Text = "  Version : " & My.Application.Info.Version.ToString
        If My.Computer.FileSystem.FileExists(FullPath) = True Then
            ChargerOptions()
        Else
            InitialiserParDéfaut()
        End If
        TexteDossierLocal.Text = Options.DossierLocalParDéfaut
        TexteURL.Text = Options.DomaineParDéfaut
        ' Cleared after loading so that the values read at startup don't count as a change.
        Options.OptionsModifiées = False
    End Sub
    
    Sub InitialiserParDéfaut()
    	With Options
    		.ListeDesExclusions = {"pat.htm","google","404.htm"}
    		.DomaineParDéfaut = "mondomaine.com"
    		.Écraser = False
    		.Renommer = True
    	End With
    End Sub
    
    Public Sub BoutonChoisirClick(ByVal sender As Object, ByVal e As EventArgs)
    	' The dialog opens on the saved default folder when there is one; cancelling leaves the
    	' folder and the list unchanged.
    	If Not Options.DossierLocalParDéfaut = "" Then
    		SélectionneurDeDossier.SelectedPath = Options.DossierLocalParDéfaut
    	End If
    	If SélectionneurDeDossier.ShowDialog = Windows.Forms.DialogResult.Cancel Then Return
    	TexteDossierLocal.Text = SélectionneurDeDossier.SelectedPath
    	ActualiserListe()
    End Sub
    
    Sub RemplirListe(ByVal Dossier As String, ByVal Masque As String)
    	' Paths shorter than four characters, such as a drive root like "C:\", are refused, as are
    	' paths containing the system folder names below.
    	If Dossier.Length < 4 Then Return
   		If Dossier.Contains("System Volume Information") _
     	Or Dossier.Contains("RECYCLER") Then Return

        For Each strTemp As String In My.Computer.FileSystem.GetFiles _
        (Dossier, FileIO.SearchOption.SearchAllSubDirectories, Masque)
        	' A file matched by two masks, such as index.htm by both "index.*" and "*.htm", is
        	' listed only once.
        	If Not ListeDesFichiers.Items.Contains(strTemp) AndAlso PasDansListeDexclusion(strTemp) Then
           		ListeDesFichiers.Items.Add(strTemp)
       	 	End If
   		Next
    End Sub
    
    ''' <summary>
    ''' Returns False as soon as the path contains any exclusion string anywhere, case-sensitively:
    ''' with "google", "C:\site\google123.html" is dropped. An empty exclusion array keeps every
    ''' file.
    ''' </summary>
    Function PasDansListeDexclusion(ByVal Fichier As String) As Boolean
    	For i = 0 To Options.ListeDesExclusions.Length - 1
    		If Fichier.Contains(Options.ListeDesExclusions(i)) _
    		Or Fichier.Equals(Options.ListeDesExclusions(i)) Then
    			Return False
    		End If
    	Next
    	Return True
    End Function
    
    Sub ActualiserListe()
    	' With no folder chosen, the current list is left untouched.
    	If TexteDossierLocal.Text = "" Then Return
    	
    	ListeDesFichiers.Items.Clear()
    	
   		If TypeIndex.Checked Then RemplirListe(TexteDossierLocal.Text, "index.*")
        If TypeHTM.Checked Then RemplirListe(TexteDossierLocal.Text, "*.htm")
   		If TypePHP.Checked Then RemplirListe(TexteDossierLocal.Text, "*.php")
   		If TypeASP.Checked Then RemplirListe(TexteDossierLocal.Text, "*.asp")
   		If TypeJPG.Checked Then RemplirListe(TexteDossierLocal.Text, "*.jpg")
   		If TypeGIF.Checked Then RemplirListe(TexteDossierLocal.Text, "*.gif")
   		If TypePNG.Checked Then RemplirListe(TexteDossierLocal.Text, "*.png")
   		If TypePDF.Checked Then RemplirListe(TexteDossierLocal.Text, "*.pdf")
   		If TypeSWF.Checked Then RemplirListe(TexteDossierLocal.Text, "*.swf")
   		
        If ListeDesFichiers.Items.Count > 0 Then
        	TexteStatus.Text = "   " & ListeDesFichiers.Items.Count.ToString & " fichiers trouvés."
        Else
        	TexteStatus.Text = ""
		End If
   		' A build disables this button because the items then hold URLs instead of file paths;
   		' refilling the list makes building possible again.
   		ConstruirePlan.Enabled = True
    End Sub
    
	Sub TypeIndexCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
		ActualiserListe()
	End Sub    
    
    Sub TypeHTMCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypePHPCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypeJPGCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypePNGCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub    
    Sub TypeGIFCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypePDFCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypeASPCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    Sub TypeSWFCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
    	ActualiserListe()
    End Sub
    
    Sub MenuRetirerDeLaListeClick(ByVal sender As Object, ByVal e As EventArgs)
		' Gives the highest selected index, or -1 when nothing is selected, which stops the
		' recursion below.
		Dim i As Integer = ListeDesFichiers.SelectedIndices.Cast(Of Integer).DefaultIfEmpty(-1).Max()
		If i = -1 Then Return
    	ListeDesFichiers.Items.RemoveAt(i)
    	' Calls itself until nothing is selected, so a multiple selection is removed one item at a
    	' time, the last first so that the others keep their index.
    	MenuRetirerDeLaListeClick(sender, e)
	End Sub
    
    Sub ConstruirePlanClick(ByVal sender As Object, ByVal e As EventArgs)
    	If ListeDesFichiers.Items.Count < 1 then Return
    	
    	Dim NbFichiers As Integer = ListeDesFichiers.Items.Count
    	Dim infos As FileInfo
    	Dim LongDossier As Integer = TexteDossierLocal.Text.Length
    	
    	' ReDim takes an upper bound, so each array gets one spare element past the last file.
    	ReDim Dates(NbFichiers)
    	ReDim Niveaux(NbFichiers)
    	
    	For i = 0 To NbFichiers - 1
    		Dim chemin As String = ListeDesFichiers.Items(i).ToString
    		infos = New FileInfo(chemin)
    		Dates(i) = infos.LastWriteTime
    		ListeDesFichiers.Items(i) = "http://" & TexteURL.Text & Encode(chemin.Remove(0, LongDossier + 1), i)
    	Next
    	ÉcrireFichier()
    	ConstruirePlan.Enabled = False
    End Sub
    
    Function Encode(ByVal chaîne As String, Index As Integer) As String
    	Dim nivmax() As String = chaîne.Split(IO.Path.DirectorySeparatorChar)
    	' Counted before escaping: a file directly in the folder gives 1, and "a\b.htm" gives 2.
    	Niveaux(Index) = nivmax.Length
		' Splitting happens first, so the separators are never escaped and become the "/" between
		' URL segments.
		If UTF8.Checked Then
    		nivmax = UTF8Encode(nivmax)
    	Else
    		nivmax = ISO1Encode(nivmax)
    	End If
    	chaîne = ""
    	For i = 0 To nivmax.Length - 1
    		chaîne &= "/" & nivmax(i)
    	Next
    	Return chaîne
    End Function    
    
	''' <summary>
	''' Each segment is escaped in place and the same array is returned; EscapeDataString writes
	''' characters outside its unreserved set as %XX of their UTF-8 bytes.
	''' </summary>
	Function UTF8Encode(ByVal chaines() As String) As String()
		For i = 0 To chaines.Length - 1
			chaines(i) = System.Uri.EscapeDataString(chaines(i))
		Next
		Return chaines
	End Function

   Function ISO1Encode(ByVal chaines() As String) As String()
   		For i = 0 To chaines.Length - 1
			chaines(i) = HexEscape(chaines(i))
		Next
		Return chaines
   End Function
    
    Function HexEscape(ByVal str as string) as string
' Fonction qui remplace tout sauf les alphanumériques et les caractères spéciaux (*+-._) par leur codage ANSI
	Dim caractereAccepte As String = "*+-.0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ_abcdefghijklmnopqrstuvwxyz"
	Dim monChar As Char
	Dim accumulateur as String = ""
	
	If Not (string.IsNullOrEmpty(str)) Then
		
        ' Mid is 1-based, hence the loop from 1 to Length.
        For i = 1 To str.Length
        	monChar = System.Convert.ToChar(Mid(str, i, 1))
            If CBool(InStr(caractereAccepte, monChar, CompareMethod.Binary)) Then
            	accumulateur &= monChar
        	Else
            	' Asc gives the character's code in the system ANSI code page, so a space becomes
            	' 32 and then "%20".
            	accumulateur &= "%" & Hex(Asc(monChar))
			End If
		Next i
	End If
	Return accumulateur
End Function
    
    Sub MenuOptionsClick(ByVal sender As Object, ByVal e As EventArgs)
    	' The flag is cleared before the dialog opens, so the domain and the list are refreshed
    	' only when it is set during this dialog.
    	Options.OptionsModifiées = False
    	FOptions.ShowDialog()
    	If Options.OptionsModifiées Then
    		TexteURL.Text = Options.DomaineParDéfaut
    		ActualiserListe()    		
    	End If
    End Sub
    
    Sub MenuÀproposClick(ByVal sender As Object, ByVal e As EventArgs)
    	Àpropos.ShowDialog()
    End Sub
    
    Sub MenuQuitterClick(ByVal sender As Object, ByVal e As EventArgs)
    	Close()
    End Sub
    
    Sub MenuNouveauClick(ByVal sender As Object, ByVal e As EventArgs)
    	ListeDesFichiers.Items.Clear()
    	TexteDossierLocal.Text = ""
    	TexteStatus.Text = ""
    	TexteURL.Text = Options.DomaineParDéfaut
    End Sub
    
    Sub PrincipaleFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
    	EnregistreOptions()
    End Sub
    
    Sub EnregistreOptions()
    	
    	' Layout: domain, folder, Écraser, Renommer, then one exclusion per line. The upper bound
    	' leaves one last element empty, which is written as a blank final line.
    	Dim TabcurInfo(Options.ListeDesExclusions.Length + 4) As String
    	
    	TabcurInfo(0) = Options.DomaineParDéfaut
    	TabcurInfo(1) = Options.DossierLocalParDéfaut
    	TabcurInfo(2) = Options.Écraser.ToString
    	TabcurInfo(3) = Options.Renommer.ToString
    	For i = 0 To Options.ListeDesExclusions.Length - 1
    		TabcurInfo(4 + i) = Options.ListeDesExclusions(i)
    	Next
    	
    	' Traite la création des dossiers s'ils n'existent pas
    	If My.Computer.FileSystem.DirectoryExists(AppDataPath & "\Welvonia") = False Then
	       My.Computer.FileSystem.CreateDirectory(AppDataPath & "\Welvonia") 
		End If
		If My.Computer.FileSystem.DirectoryExists(AppDataPath & "\Welvonia\QuadaRio") = False Then
	       My.Computer.FileSystem.CreateDirectory(AppDataPath & "\Welvonia\QuadaRio") 
		End If
    	File.WriteAllLines(FullPath, TabcurInfo)
    End Sub
    
    Sub ChargerOptions()
    	Dim Infos() As String = IO.File.ReadAllLines(FullPath)
    	Options.DomaineParDéfaut = Infos(0)
    	Options.DossierLocalParDéfaut = Infos(1)
   		If Infos(2) = "False" Then
   			Options.Écraser = False
    		Options.Renommer = True
    	Else
    		Options.Écraser = True
    		Options.Renommer = False
    	End If
    	Dim TabcurExclusions() As String = {"pat.htm","google","404.htm"}
    	Dim Cpt As Integer = 0
    	For i = 4 To Infos.Length - 1
    		If Not String.IsNullOrEmpty(Infos(i)) Then
    			ReDim Preserve TabcurExclusions(Cpt)
    			TabcurExclusions(Cpt) = Infos(i)
    			Cpt += 1
    		End If
    	Next
    	Options.ListeDesExclusions = TabcurExclusions
    End Sub
    
    Sub ÉcrireFichier()
    	Dim CheminComplet As String = TexteDossierLocal.Text & "\sitemap.xml"
    	Dim CheminComplet2 As String = TexteDossierLocal.Text & "\sitemap.bak"
    	Dim Informations() As String = GénérerFormatXML()
    	
    	' Renomme sitemap.xml s'il y a lieu
    	If My.Computer.FileSystem.FileExists(CheminComplet) AndAlso Options.Renommer Then
    		If My.Computer.FileSystem.FileExists(CheminComplet2) Then My.Computer.FileSystem.DeleteFile(CheminComplet2)
    		My.Computer.FileSystem.RenameFile(CheminComplet, "sitemap.bak")
    	End If
    	
    	' WriteAllLines writes UTF-8 without a byte order mark, which matches the encoding
    	' declared on the first line.
    	System.IO.File.WriteAllLines(CheminComplet, Informations)
    End Sub
    
    Function GénérerFormatXML() As String()
    	' Cette fonction génère un fichier formaté conforme au format attendu
    	Dim Année As String
    	Dim Jour As String
    	Dim Mois As String
    	Dim Emplacement As String
    	Dim DateComplete As String
    	Dim Priorité As Double
    	Dim Index As Integer

    	' Five lines per URL plus the declaration, the opening urlset and the closing tag. With 2
    	' files, Lignes is 13: blocks start at 2 and 7 and the closing tag goes at 12. The extra
    	' element 13 stays empty and is written as a blank line.
    	Dim Lignes As Integer = ListeDesFichiers.Items.Count * 5 + 3
    	Dim InfosSitemap(Lignes) As String

		InfosSitemap(0) = "<?xml version=""1.0"" encoding=""UTF-8""?>"
		InfosSitemap(1) = "<urlset xmlns=""http://www.sitemaps.org/schemas/sitemap/0.9"">" 
    	' Index starts at 0 and advances once per block, matching the list order used when Dates
    	' and Niveaux were filled.
    	For j = 2 To Lignes - 2 Step 5
    		DateComplete = ""
    		Emplacement = ListeDesFichiers.Items(Index).ToString
    		Année = Dates(Index).Year.ToString
    		Mois = Dates(Index).Month.ToString
    		Jour = Dates(Index).Day.ToString
    		If Mois.Length < 2 Then Mois = "0" & Mois
    		If Jour.Length < 2 Then Jour = "0" & Jour
    		DateComplete = Année & "-" & Mois & "-" & Jour

    		' A file directly in the folder gives 1.35, rounded to 1.4, capped to 1, then 0.9
    		' unless it is an index page. A file three levels deep gives 0.68, rounded to 0.7,
    		' then 0.6.
    		Priorité = Math.Round(1/(Niveaux(Index)) + 0.35,1)
    		If Priorité > 1 Then Priorité = 1
    		' Index pages get 1 whatever their depth; Contains also matches names such as
    		' index.html.
    		If Emplacement.Contains("index.htm") Or _
    			Emplacement.Contains("index.php") Or _
    			Emplacement.Contains("index.asp")Then
    			Priorité = 1
			  Else
    		
    				Priorité -= 0.1
   			End If
		InfosSitemap(j) = "    <url>"
        InfosSitemap(j + 1) = "        <loc>" & Emplacement & "</loc>"
        InfosSitemap(j + 2) = "        <lastmod>" & DateComplete & "</lastmod>"
        ' The invariant culture keeps a decimal point whatever the system's regional settings.
        InfosSitemap(j + 3) = "        <priority>" & Priorité.ToString(System.Globalization.CultureInfo.InvariantCulture) & "</priority>"
        InfosSitemap(j + 4) = "    </url>"
        
    		Index += 1
   	Next

   	InfosSitemap(Lignes - 1) = "</urlset>"

    	Return InfosSitemap
    End Function
   
End Class
