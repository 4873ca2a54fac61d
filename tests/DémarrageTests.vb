''' <summary>
''' Checks a first launch: the status shows the version, the URL box the default domain, default
''' exclusions are set, and Renommer is on while Écraser is off; Apropos shows the version too.
''' </summary>
Public Class DémarrageTests
	Inherits AvecPrincipale
	
	<Fact>
	Sub PremierLancementMontreLaVersionEtLesOptionsParDéfaut()
		Assert.Equal("  Version : " & Global.QuadaRio.My.MyProject.Application.Info.Version.ToString, Champ(F, "TexteStatus").Text)
		Assert.Equal("mondomaine.com", Champ(F, "TexteURL").Text)
		Assert.Equal({"pat.htm", "google", "404.htm"}, F.Options.ListeDesExclusions)
		Assert.True(F.Options.Renommer)
		Assert.False(F.Options.Écraser)
	End Sub
	
	<Fact>
	Sub AproposMontreLaVersion()
		Dim Fenêtre As New Apropos
		Assert.Equal(Global.QuadaRio.My.MyProject.Application.Info.Version.ToString, Champ(Fenêtre, "NoVersion").Text)
	End Sub
	
End Class
