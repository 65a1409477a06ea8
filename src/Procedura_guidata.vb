Imports System.IO
Imports Controlli

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents picLedErroreFaseC As System.Windows.Forms.PictureBox
    Friend WithEvents picLedErroreFaseB As System.Windows.Forms.PictureBox
    Friend WithEvents DratefenGroupBox5 As DratefenGroupBox
    Friend WithEvents picSW2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents picSW2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSW2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents picSW2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents picSW2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picSW2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents picSW2_7 As System.Windows.Forms.PictureBox
    Friend WithEvents picSW2_8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents cmbMaxCorrenteCT1000 As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoInserzione As System.Windows.Forms.ComboBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents cmbFrequenzaRete As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents btnAzzeraEnergia As System.Windows.Forms.Button
    Friend WithEvents btnDiagnostica As System.Windows.Forms.Button
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_version As System.Windows.Forms.Label

    Dim cult As String
    Dim mode As Integer
    Dim flag_test_configurazione As Boolean
    Public inifile As String
    Private mCom As Controlli.clsSeriale
    Private mRtu As Controlli.clsModbus
    Private tabs() As TabPage
    Private stato As Integer

#Region "Ricerca automatica dispositivi"
    Private ricautComs() As String
    Private ricautIndCom As Integer
    Private ricautBaud As Integer
    Private ricautParity As Integer
    Private ricautAddr As Integer
#End Region

#Region "Ini file configurazione macchina"
    Private sezMain As String
    Private KeyTAonOff As String
    Private KeyTARatio As String
    Private KeyFrequenza As String
    Private KeyGrandezzaRitrasmessa As String
    Private KeyFaseRitrasmessa As String
    Private KeyMinOut As String
    Private KeyMaxOut As String
    Private KeyTipoUscita As String
    Private KeyTipoAlimentazione As String
    Private KeyTipoInserzione As String
    Private KeyLineaFrequenza As String
    Private KeyMaxCorrente As String
#End Region

#Region "Ini file configurazione modbus"
    Private keyModConfiguration As String
    Private keyModAddr As String
    Private keyModBaud As String
    Private keyModParity As String
    Private keyModResponse As String
#End Region

    Private VALIs() As Integer
    Private dimVALIS As Integer
    Private wkdir As String


    ' Variabili per procedura
    Private ra_values() As String ' Vettore Valori letti
    Private ra_index As Integer ' Indice nuovo valore
    Private ra_addr As Integer ' Indirizzo in cui leggere
    Private ra_addr_max As Integer ' Indirizzo di max lettura da effettuare
    Private ra_total As Integer ' Totale numero da leggere
    Private ra_tent As Integer ' Numero tentativo
    Private ra_newAddr As Boolean

    ' Come si opera: il dispositivo deve essere collegato via seriale
    ' con tutte le configurazioni note. Premendo il tasto 9999/clonazione si legge la versione, 
    ' che a sua volta invia la configurazione del dipositivo.
    ' Si riceve anche l'address del dispositivo.
    ' Premendo sul tasto clona, vengono automaticamente letti Dipswitc ModBus e TA con i relativi rapporti TA


    Private offline As Boolean


    ' Modalità collegamento
    Private fw As Integer

    ' 0 = collegamento non definito 
    ' 1 = Collegamento transfert fw 300 baud
    ' 11 = collegamento transfer fw 9600 baud da seriale principale verso dispositivo da programmare
    ' 2 = collegamento transfert fw 9600 baud

    ' Tipo di collegamento usato 0 OFFLINE
    Private offline_Type As Integer

    ' Valore Switch 2-Config
    Private sw2_conf As Integer


    Private goTest As Boolean

#Region "Variabili ad uso globale"
    Private azzeraEnergia As Boolean
    Private statoFasiBeC As Boolean
    Private statoFaseA As Boolean
    Private statoFaseB As Boolean
    Private statoFaseC As Boolean
#End Region
End Class
