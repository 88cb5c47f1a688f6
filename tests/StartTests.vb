' Mono's Windows Forms crashed the test host when two tests drove forms at once, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartCreatesTheMainFormWithItsLogo()
        Dim app As New Dungeons_and_Dragons_Character_Creator.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = Assert.IsType(Of CharacterCreatorMain)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        Assert.NotNull(main.imgDNDLogo.Image)
    End Sub
End Class
