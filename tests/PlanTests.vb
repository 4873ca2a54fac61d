''' <summary>
''' Checks the main window's file listing and sitemap building on a fresh temporary folder per test.
''' Lister points the window at that folder and refreshes the list; ConstruirePlanClick then writes
''' sitemap.xml there, which Plan reads back. The tests cover which files are listed, removing
''' selected entries, the URL, date and priority of each entry, and what happens to an older
''' sitemap.
''' </summary>
Public Class PlanTests
	Inherits AvecPrincipale
	
	''' <summary>
	''' xUnit creates a new instance for each test, so every test gets its own empty folder.
	''' </summary>
	Private ReadOnly Site As String = NouveauDossier()
	
	Private Sub Lister()
		Champ(F, "TexteDossierLocal").Text = Site
		F.ActualiserListe()
	End Sub
	
	Private Function Plan() As String()
		Return IO.File.ReadAllLines(IO.Path.Combine(Site, "sitemap.xml"))
	End Function
	
	<Fact>
	Sub LaListeSuitLesTypesCochésEtLesExclusions()
		Écrire(Site, "index.htm", "a/b.htm", "c/d/index.php", "google123.htm", "a/photo.jpg", "e.txt")
		Lister()
		' The list holds full paths in file-system order; they are trimmed to relative,
		' slash-separated names and sorted. Only .htm and .php files appear, and google123.htm is
		' left out by the default "google" exclusion.
		Assert.Equal({"a/b.htm", "c/d/index.php", "index.htm"}, Fichiers().Select(Function(x) x.Substring(Site.Length + 1).Replace("\", "/")).OrderBy(Function(x) x))
		
		' Checking a type refreshes the list on its own, with no call to Lister.
		Champ(F, "TypeJPG").Checked = True
		Assert.Equal(4, Fichiers().Length)
		Assert.Contains(IO.Path.Combine(Site, "a", "photo.jpg"), Fichiers())
		Assert.Equal("   4 fichiers trouvés.", Champ(F, "TexteStatus").Text)
	End Sub
	
	<Fact>
	Sub RetirerDeLaListeEnlèveToutesLesSélections()
		Écrire(Site, "x.htm", "y.htm", "z.htm")
		Lister()
		Dim Liste As ListBox = CType(Champ(F, "ListeDesFichiers"), ListBox)
		' Keeps the middle entry, whatever file-system order put there.
		Dim Gardé As String = Fichiers()(1)
		Liste.SetSelected(0, True)
		Liste.SetSelected(2, True)
		F.MenuRetirerDeLaListeClick(Nothing, EventArgs.Empty)
		Assert.Equal({Gardé}, Fichiers())
	End Sub
	
	<Fact>
	Sub ConstruireLePlanÉcritAdressesDatesEtPriorités()
		Écrire(Site, "index.htm", "page.htm", "a/été 1.htm", "c/d/x.htm", "c/d/index.php")
		F.Options.DomaineParDéfaut = "exemple.ca"
		Champ(F, "TexteURL").Text = "exemple.ca"
		Lister()
		F.ConstruirePlanClick(Nothing, EventArgs.Empty)
		
		Dim Lignes As String() = Plan()
		Assert.Equal("<?xml version=""1.0"" encoding=""UTF-8""?>", Lignes(0))
		Assert.Equal("<urlset xmlns=""http://www.sitemaps.org/schemas/sitemap/0.9"">", Lignes(1))
		Assert.Equal("</urlset>", Lignes(Lignes.Length - 2))
		' After the two header lines and a line before each entry, every entry takes five lines
		' with loc at offset 3, so entries are keyed by loc because their order is not fixed.
		Dim Entrées = Enumerable.Range(0, 5).ToDictionary(
			Function(i) Lignes(3 + 5 * i).Trim(),
			Function(i) Lignes(4 + 5 * i).Trim() & Lignes(5 + 5 * i).Trim())
		Assert.Equal(5, Entrées.Count)
		' Index files get priority 1 at any depth; other files get 0.9 at the root, 0.7 one folder
		' down and 0.6 two down.
		Assert.Equal("<lastmod>2010-03-07</lastmod><priority>1</priority>", Entrées("<loc>http://exemple.ca/index.htm</loc>"))
		Assert.Equal("<lastmod>2010-03-07</lastmod><priority>0.9</priority>", Entrées("<loc>http://exemple.ca/page.htm</loc>"))
		' By default é is escaped as the single byte %E9 and a space as %20.
		Assert.Equal("<lastmod>2010-03-07</lastmod><priority>0.7</priority>", Entrées("<loc>http://exemple.ca/a/%E9t%E9%201.htm</loc>"))
		Assert.Equal("<lastmod>2010-03-07</lastmod><priority>0.6</priority>", Entrées("<loc>http://exemple.ca/c/d/x.htm</loc>"))
		Assert.Equal("<lastmod>2010-03-07</lastmod><priority>1</priority>", Entrées("<loc>http://exemple.ca/c/d/index.php</loc>"))
		' Building disables the button.
		Assert.False(Champ(F, "ConstruirePlan").Enabled)
		
		Champ(F, "UTF8").Checked = True
		Lister()
		F.ConstruirePlanClick(Nothing, EventArgs.Empty)
		' With UTF8 checked, é becomes the two bytes %C3%A9.
		Assert.Contains("        <loc>http://exemple.ca/a/%C3%A9t%C3%A9%201.htm</loc>", Plan())
	End Sub
	
	<Fact>
	Sub UnAncienPlanEstRenomméOuÉcrasé()
		Écrire(Site, "index.htm", "sitemap.xml", "sitemap.bak")
		Lister()
		F.ConstruirePlanClick(Nothing, EventArgs.Empty)
		' With Renommer on by default, the old sitemap.xml replaces the existing sitemap.bak,
		' which now holds its content.
		Assert.Equal("sitemap.xml", IO.File.ReadAllText(IO.Path.Combine(Site, "sitemap.bak")))
		
		IO.File.Delete(IO.Path.Combine(Site, "sitemap.bak"))
		F.Options.Renommer = False
		F.Options.Écraser = True
		Lister()
		F.ConstruirePlanClick(Nothing, EventArgs.Empty)
		' With Écraser on, no backup is made and sitemap.xml is rewritten as a full plan.
		Assert.False(IO.File.Exists(IO.Path.Combine(Site, "sitemap.bak")))
		Assert.Contains("</urlset>", Plan())
	End Sub
	
	<Fact>
	Sub NouveauSiteVideLaFenêtre()
		Écrire(Site, "index.htm")
		Lister()
		Champ(F, "TexteURL").Text = "autre.ca"
		F.MenuNouveauClick(Nothing, EventArgs.Empty)
		
		Assert.Empty(Fichiers())
		Assert.Equal("", Champ(F, "TexteDossierLocal").Text)
		Assert.Equal("", Champ(F, "TexteStatus").Text)
		' Nouveau clears the list, the folder and the status, and puts the default domain back in
		' the URL box.
		Assert.Equal("mondomaine.com", Champ(F, "TexteURL").Text)
		F.ConstruirePlanClick(Nothing, EventArgs.Empty)
		' With the list and folder cleared, building writes nothing into the old folder.
		Assert.False(IO.File.Exists(IO.Path.Combine(Site, "sitemap.xml")))
	End Sub
	
End Class
