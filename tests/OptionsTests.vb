''' <summary>
''' Checks that options survive a restart through the options file, and that the options dialog
''' writes back only when applied. Each test starts from a first launch set up by AvecPrincipale.
''' The dialog is modal, so its tests go through DansLaBoîteOptions, which acts on the dialog while
''' MenuOptionsClick is still waiting.
''' </summary>
Public Class OptionsTests
	Inherits AvecPrincipale
	
	<Fact>
	Sub LesOptionsReviennentAuLancementSuivant()
		With F.Options
			.DomaineParDéfaut = "exemple.ca"
			.DossierLocalParDéfaut = "/tmp/site"
			.Écraser = True
			.Renommer = False
			.ListeDesExclusions = {"brouillon", "vieux.htm"}
		End With
		' Quitting writes the options file, which the next Ouvrir reads back.
		F.MenuQuitterClick(Nothing, EventArgs.Empty)
		Assert.True(IO.File.Exists(CheminOptions))
		
		' The closed form is replaced by a fresh default instance, so these values can only have
		' come from the file.
		F = Ouvrir()
		Assert.Equal("exemple.ca", Champ(F, "TexteURL").Text)
		Assert.Equal("/tmp/site", Champ(F, "TexteDossierLocal").Text)
		Assert.True(F.Options.Écraser)
		Assert.False(F.Options.Renommer)
		Assert.Equal({"brouillon", "vieux.htm"}, F.Options.ListeDesExclusions)
	End Sub
	
	<Fact>
	Sub ChargerOptionsNeLitQueÉcraserEtGardeLesExclusionsParDéfaut()
		' The form is closed first so that the next Ouvrir builds a new instance that loads this
		' hand-written file.
		F.Close()
		' Both flags are True here, yet only Écraser comes back True, and the blank lines leave
		' the default exclusion list in place.
		IO.File.WriteAllLines(CheminOptions, {"exemple.ca", "", "True", "True", "", ""})
		
		F = Ouvrir()
		Assert.True(F.Options.Écraser)
		Assert.False(F.Options.Renommer)
		Assert.Equal({"pat.htm", "google", "404.htm"}, F.Options.ListeDesExclusions)
	End Sub
	
	''' <summary>
	''' Outils > Options... ouvre la boîte en mode modal ; la minuterie agit dans la boîte pendant
	''' que MenuOptionsClick attend.
	''' </summary>
	Private Sub DansLaBoîteOptions(ByVal Action As Action(Of FenêtreOptions))
		' The dialog is a private field of the main form; the action works on that same instance,
		' which MenuOptionsClick shows.
		Dim Boîte As FenêtreOptions = CType(Champ(F, "FOptions"), FenêtreOptions)
		Dim Minuterie As New Timer With {.Interval = 50}
		' ShowDialog blocks, but its message loop still dispatches this UI timer; stopping it
		' first makes the action run once.
		AddHandler Minuterie.Tick, Sub()
		                           	Minuterie.Stop()
		                           	Action(Boîte)
		                           End Sub
		Minuterie.Start()
		F.MenuOptionsClick(Nothing, EventArgs.Empty)
	End Sub
	
	<Fact>
	Sub AppliquerEtFermerEnregistreCeQueMontreLaBoîte()
		DansLaBoîteOptions(
			Sub(Boîte)
				Champ(Boîte, "DomaineParDéfaut").Text = " /www.éèêëàç.ca/ "
				Champ(Boîte, "DossierLocal").Text = "/tmp/site"
				Champ(Boîte, "BoutonRadialÉcraser").Checked = True
				Champ(Boîte, "TextÀajouter").Text = "brouillon"
				' Adds "brouillon" after the three defaults and empties the box, so the second
				' call adds nothing.
				Boîte.BoutonAjouterClick(Nothing, EventArgs.Empty)
				' La boîte est vide à présent : rien ne s'ajoute.
				Boîte.BoutonAjouterClick(Nothing, EventArgs.Empty)
				Dim Liste As ListBox = CType(Champ(Boîte, "ListeDesExclusions"), ListBox)
				' Indexes 0 and 2 are "pat.htm" and "404.htm"; removing both leaves "google" and
				' "brouillon".
				Liste.SetSelected(0, True)
				Liste.SetSelected(2, True)
				Boîte.MenuSupprimerDeLaListeClick(Nothing, EventArgs.Empty)
				Boîte.BoutonAppliquerEtFermerClick(Nothing, EventArgs.Empty)
			End Sub)
		
		With F.Options
			Assert.True(.OptionsModifiées)
			Assert.Equal("www.eeeeac.ca", .DomaineParDéfaut)
			Assert.Equal("/tmp/site", .DossierLocalParDéfaut)
			Assert.True(.Écraser)
			Assert.False(.Renommer)
			Assert.Equal({"google", "brouillon"}, .ListeDesExclusions)
		End With
		' The main window's URL box picks up the applied domain once the dialog closes.
		Assert.Equal("www.eeeeac.ca", Champ(F, "TexteURL").Text)
	End Sub
	
	<Fact>
	Sub FermerNeChangeRien()
		DansLaBoîteOptions(
			Sub(Boîte)
				Champ(Boîte, "DomaineParDéfaut").Text = "autre.ca"
				Champ(Boîte, "BoutonRadialÉcraser").Checked = True
				' Closing discards the edits, so the defaults remain.
				Boîte.BoutonFermerClick(Nothing, EventArgs.Empty)
			End Sub)
		
		With F.Options
			Assert.False(.OptionsModifiées)
			Assert.Equal("mondomaine.com", .DomaineParDéfaut)
			Assert.True(.Renommer)
		End With
	End Sub
	
End Class
