Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form

    '<- - - Sezioni nel Registro di Configurazione - - ->
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"

    '<- - - Chiave nel Registro di Configurazione: Generale - - ->
    Public Shared keyWkDir As String = "WORKING DIR"     'Cartella di Lavoro
    Public Shared keyLang As String = "LANGUAGE"           'Ultima Lingua selezionata
    Public Shared keyStart As String = "FIRSTSTART"  'Reset Procedura Guidata
    Public Shared keyUpdate As String = "UPDATE"         'Dati riguardanti l'Update
    Public Shared keyUpdateName As String = "UPDATE-NAME"   'Dati riguardanti l'Update
    '<- - - Chiave nel Registro di Configurazione: Generale - - ->

    'Path Assoluti
    Public Shared default_ini As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "default.s203t")
    Public Shared default_ini_ta As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "default.s203ta")
End Class
