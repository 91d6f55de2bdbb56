''' <summary>
''' Shared fields that hold application-wide state for other classes: message texts, status flags,
''' timer counters, web-map parameters, the latest weather readings and user data. Nothing is
''' initialized here, so strings start as Nothing and numbers as zero until other code assigns them.
''' In the shown code, Crypto reads Fehlertext4 on failure, and mainForm builds its web addresses
''' from Helplink, webland, webmap, webmapx and webmapy.
''' </summary>
Public Class Globaltexte
    'Meldungen
    Public Shared Fehlertext1 As String
    Public Shared Fehlertext2 As String
    Public Shared Fehlertext3 As String
    Public Shared Fehlertext4 As String
    Public Shared Fehlertext5 As String
    Public Shared manualinput As String
    Public Shared changeurl As String
    Public Shared statustext As String
    Public Shared ismanual As String
    Public Shared iniisloaded As Integer
    Public Shared Timerticker As Integer
    Public Shared Timerticker2 As Integer
    Public Shared ProgVersion As String
    Public Shared Locklink As String
    Public Shared Helplink As String
    Public Shared webmapx As String
    Public Shared webmapy As String
    Public Shared webmap As String
    Public Shared webland As String
    Public Shared WDtemp As Double
    Public Shared WDsoiltemp As Double
    Public Shared WDhum As Integer
    Public Shared WDtendenz As Integer
    Public Shared WDbaro As Double
    Public Shared WDwindgesch As Double
    Public Shared WDboen As Double
    Public Shared WDwindricht As Integer
    Public Shared WDregen As Double
    Public Shared WDrainrate As Double
    Public Shared WDuv As Double
    Public Shared WDsolar As Double
    Public Shared WDtimerticker As Integer
    Public Shared wdstatus As Boolean
    Public Shared user As String
    Public Shared passhash As String
End Class
