' Stand-in for the DAO COM library, which no registry serves and which needs COM: it holds only
' the two names that UpgradeSupport.vb uses, the type DBEngine and the class DBEngineClass.
Namespace Global.DAO
	Public Interface DBEngine
	End Interface

	Public Class DBEngineClass
		Implements DBEngine
	End Class
End Namespace
