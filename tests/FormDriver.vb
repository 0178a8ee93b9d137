Imports System.Reflection

' The tests share one Backups folder and one display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises the events a user's clicks and the timer raise, so the form's own handlers run.
''' </summary>
Module FormDriver

    Function Shown() As Modern_Tile_Maker.Main
        Dim Form As New Modern_Tile_Maker.Main()
        Form.Show()
        Return Form
    End Function

    Sub Raise(ByVal Target As Object, ByVal OnEvent As String)
        Target.GetType().GetMethod(OnEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    Sub Click(ByVal Target As Control)
        Raise(Target, "OnClick")
    End Sub

End Module
