Imports System.IO

''' <summary>
''' Implements shared function for other clases.
''' </summary>
Module Declarer
    ''' <summary>
    ''' Gets or sets value indicating that the operation was canceled.
    ''' </summary>
    Public canceled As Boolean = False
    ''' <summary>
    ''' Gets or sets initial path to start searching in.
    ''' </summary>
    Public startPath As String = String.Empty
    ''' <summary>
    ''' Gets or sets accumulated size.
    ''' </summary>
    Public resSize As Long
    ''' <summary>
    ''' Gets main application version.
    ''' </summary>
    Public Const MAIN_VER As String = "1.0"
    ''' <summary>
    ''' Gets build number. It is a String so the leading zeros of "001" are kept; stored as an
    ''' Integer it would read 1.
    ''' </summary>
    Public Const BUILD_VER As String = "001"
    Public Const BS As Integer = 9
#Region "Ease-of-access variables"
    ''' <summary>
    ''' Gets ease-of-access product name.
    ''' </summary>
    Public Const EFN As String = "GarveVex System Cleaner"
    ''' <summary>
    ''' Gets ease-of-use initial application copyright.
    ''' </summary>
    Public copyright As String = $"2021{IIf(Now.Year = 2021, "", $"-{Now.Year}")}"
    ''' <summary>
    ''' Gets ease-of-use application theme.
    ''' </summary>
    Public theme As New Dictionary(Of String, Color)
    ''' <summary>
    ''' Gets ease-of-access XML document.
    ''' </summary>
    Public xdL As New System.Xml.XmlDocument
    ''' <summary>
    ''' Gets ease-of-access language file element.
    ''' </summary>
    Public xeL As System.Xml.XmlElement
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const EN As String = "English"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const DE As String = "Deutsch"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const FR As String = "Français"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const IT As String = "Italiano"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const PL As String = "Polski"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const PT_BR As String = "Português (Brasil)"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const SL As String = "Slovenščina"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const FI As String = "Suomi"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const TR As String = "Türkçe"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const RU As String = "Русский"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const AR As String = "العربية"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const SC As String = "简体中文"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const TC As String = "繁體中文"
    ''' <summary>
    ''' Gets localized language name.
    ''' </summary>
    Public Const KO As String = "한국어"
#End Region
End Module
