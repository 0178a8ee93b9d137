' Holds public fields the rest of the Main partial class reads and writes, and a constructor that
' builds the form's components.
Partial Public Class Main

    Public SelectedColor As Color

    Public RCode As String
    Public GCode As String
    Public BCode As String

    Public HTMLPreCode As String
    Public HTMLPreCodeF As String
    Public HTMLCode As String


    Public WorkingOnBackup As String

    Public ThePNG As String

    Public OpenedTileFolder As String

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor, and InitializeComponent
    ''' must run before any form control is used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
