Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Chaque test part d'un premier lancement : pas de fichier d'options, et la fenêtre principale
''' par défaut (celle que montre MyApplication et dans laquelle écrit FenêtreOptions) chargée.
''' </summary>
Public MustInherit Class AvecPrincipale
	Implements IDisposable
	
	''' <summary>
	''' The same options file the application uses; tests cannot run in parallel because they share
	''' it and the default form.
	''' </summary>
	Protected Shared ReadOnly CheminOptions As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Welvonia", "QuadaRio", "Options.sav")
	Protected F As Principale
	
	Sub New()
		' Deleting the file makes every test start as a first launch.
		If IO.File.Exists(CheminOptions) Then IO.File.Delete(CheminOptions)
		F = Ouvrir()
	End Sub
	
	Protected Shared Function Ouvrir() As Principale
		' The My.Forms default instance is the one the application shows; once it is closed and
		' disposed, reading it again yields a new form.
		Dim Fenêtre As Principale = Global.QuadaRio.My.MyProject.Forms.Principale
		Fenêtre.Show()
		Return Fenêtre
	End Function
	
	Protected Shared Function Champ(ByVal Objet As Object, ByVal Nom As String) As Object
		' Reads a private instance field by name; a wrong name gives Nothing from GetField and the
		' call then fails.
		Return Objet.GetType().GetField(Nom, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Objet)
	End Function
	
	Protected Shared Function NouveauDossier() As String
		Dim Dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
		IO.Directory.CreateDirectory(Dossier)
		Return Dossier
	End Function
	
	''' <summary>
	''' Each file holds its own relative name as content, so a later rename can be checked by
	''' reading it.
	''' </summary>
	Protected Shared Sub Écrire(ByVal Dossier As String, ByVal ParamArray Fichiers() As String)
		For Each Nom As String In Fichiers
			Dim Chemin As String = IO.Path.Combine(Dossier, Nom)
			IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Chemin))
			IO.File.WriteAllText(Chemin, Nom)
			' A fixed modification date keeps the lastmod values in the sitemap predictable.
			IO.File.SetLastWriteTime(Chemin, New DateTime(2010, 3, 7))
		Next
	End Sub
	
	Protected Function Fichiers() As String()
		Return CType(Champ(F, "ListeDesFichiers"), ListBox).Items.Cast(Of String)().ToArray()
	End Function
	
	Sub Dispose() Implements IDisposable.Dispose
		' The file is removed after the form closes, so nothing written during this test reaches
		' the next one.
		If Not F.IsDisposed Then F.Close()
		If IO.File.Exists(CheminOptions) Then IO.File.Delete(CheminOptions)
	End Sub
	
End Class
