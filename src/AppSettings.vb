Imports System.IO   ' For Files and Directories

''' <summary>
''' The settings the form reads and writes while a tile is being made.
''' </summary>
Module AppSettings

    ' The tile's text colour and background colour, two hex digits and a dash a channel ("FF-FF-FF-").
    Public TileForecolor As String
    Public TileBackColor As String

    ' The browser a web tile opens its page with.
    Public TheBrowser As String

    ' The characters a display name may hold. The name becomes the tile's file names, so only
    ' letters, digits, space and punctuation that Windows allows in a file name are kept.
    Public ValidChars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789 -_.,()&'!"

    ' Placeholder addresses: the donation page and the maker's page.
    Public DonatePage As String = "https://example.com/donate"
    Public MakerPage As String = "https://example.com/"

    ' Makes sure the Backups folder beside the program exists, so the list of created tiles can be read.
    Sub Load()
        Directory.CreateDirectory(Application.StartupPath & "\Backups")
    End Sub

End Module
