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

    ' Clicks Target and closes the message box that its handler shows: returns the message, or
    ' Nothing when none was shown. Mono's message box keeps its message in msgbox_text.
    Function ClickPastMessage(ByVal Target As Control) As String
        Dim Message As String = Nothing
        Using Closer As New Timer With {.Interval = 50}
            AddHandler Closer.Tick, Sub()
                                        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            Dim Text = Box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                            If Text IsNot Nothing Then
                                                Message = Text.GetValue(Box)
                                                Box.Close()
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            Click(Target)
        End Using
        Return Message
    End Function

End Module
