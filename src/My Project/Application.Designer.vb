Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Dungeons_and_Dragons_Character_Creator.CharacterCreatorMain
        End Sub
    End Class
End Namespace
