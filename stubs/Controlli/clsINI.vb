' Stand-in for the maker's Controlli library class clsINI (the real library can't be had).
' Plain INI text files ("[SECTION]" / "KEY=value"), read and written with the ini-parser package.
Public Class clsINI
    Private Shared ReadOnly codifica As New System.Text.UTF8Encoding(False)

    Private Shared Function Parser() As IniParser.FileIniDataParser
        Dim p As New IniParser.FileIniDataParser()
        p.Parser.Configuration.AssigmentSpacer = ""
        p.Parser.Configuration.SkipInvalidLines = True
        p.Parser.Configuration.AllowDuplicateKeys = True
        p.Parser.Configuration.OverrideDuplicateKeys = True
        p.Parser.Configuration.AllowDuplicateSections = True
        Return p
    End Function

    ' A missing (or Nothing) file, section or key reads as def.
    Public Shared Function INI_LEGGI(file As String, section As String, key As String, def As String) As String
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return def
        Dim dati As IniParser.Model.IniData = Parser().ReadFile(file, codifica)
        If Not dati.Sections.ContainsSection(section) Then Return def
        Dim v As String = dati.Sections(section)(key)
        If v Is Nothing Then Return def
        Return v
    End Function

    ' Creates the file, section or key as needed, or replaces the value.
    Public Shared Sub INI_SCRIVI(file As String, section As String, key As String, value As String)
        Dim p As IniParser.FileIniDataParser = Parser()
        Dim dati As IniParser.Model.IniData
        If IO.File.Exists(file) Then
            dati = p.ReadFile(file, codifica)
        Else
            dati = New IniParser.Model.IniData()
        End If
        dati.Configuration.AssigmentSpacer = ""
        If Not dati.Sections.ContainsSection(section) Then dati.Sections.AddSection(section)
        dati.Sections(section)(key) = value
        p.WriteFile(file, dati, codifica)
    End Sub
End Class
