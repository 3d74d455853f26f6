Imports System.Globalization
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub LooksUpThroughOneCachedManagerWithTheCultureOverride()
        Dim manager = Global.My.Resources.ResourceManager
        ' Assert.Same confirms that both reads return one instance rather than a new manager each
        ' time.
        Assert.Same(manager, Global.My.Resources.ResourceManager)
        Global.My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.Null(manager.GetString("Title", Global.My.Resources.Culture))
        Finally
            ' Culture is shared state, so clearing it in Finally keeps fr-FR from leaking into
            ' other tests.
            Global.My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
