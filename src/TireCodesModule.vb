Imports System.IO
Imports System.Environment
Imports System.Threading.Thread
Imports System.Text
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Math
Imports System.Globalization.CultureInfo
Imports Microsoft.Win32

Module TireCodesModule

#Region " Splash Window "

    ''' <summary>
    ''' Timer used for showing the Splash Screen. Start when application start, then show the Splash Screen
    ''' during X seconds, and finally close the Splash. 
    ''' </summary>
    ''' <remarks></remarks>
    Public splashTimer As Timer

    ''' <summary>
    ''' This avoid to stop the execution of the current thread. 
    ''' If not, you get no splash screen, just a white rectangle.
    ''' </summary>
    ''' <remarks></remarks>
    Public frmSplash As TireCodesSplash

    ''' <summary>
    ''' Used as the Timer interval, in milliseconds: 3000 keeps the splash up for 3 seconds.
    ''' </summary>
    Public int32MillisecondsToDisplaySplashScreen As Int32 = 3000

#End Region

#Region " Website Check "

    Public stringTireCodesWebPageURL As String = "HTTP://www.belrorel.com/Products/TireCodes/tirecodes.html"
    Public stringTireCodesVersionInfoURL As String = "HTTP://belrorel.com/tirecodesversioninfo.txt"
    Public stringTireCodesSetupURL As String = "HTTP://belrorel.com/downloads_02/tirecodessetup.exe"
    Public stringTireCodesCurrentVersion As String = My.Application.Info.Version.ToString()

#End Region

#Region " Logging "

    Public stringLocallySavedLogFile As String
    Public stringLocalPath As String
    Public stringLogLine As String
    Public stringFileExtension As String
    Public stringLocalFileDir As String
    Public stringRemoteURLwhereLogsAre As String
    Public stringLogsURL As String
    Public stringOutputFilePathNameExt As String
    Public stringSelectedViewer As String
    Public stringRemSiteUserName As String
    Public stringRemSiteUserPwd As String
    Public stringToSearchFor As String
    Public int32SearchedLinesCounter As Int32 = 0
    Public int32SearchedLinesCounterFound As Int32 = 0

#End Region

#Region " Application Specific "

    Public Const stringALRORIOProductName As String = "TireCodes"
    Public Const int32RegistrationKeyLength As Int32 = 16
    Public Const int32TrialKeyLength As Int32 = 37

#End Region

#Region " Keygenerator / Base "

    Public Const stringBaseHex As String = "0123456789ABCDEF"
    Public Const stringBaseGB As String = "$HJKLMNPRT?VWXYZ"
    ''' <summary>
    ''' Ten digits, A to F and the 16 characters of stringBaseGB give 32 symbols; the first 16
    ''' match stringBaseHex and the rest follow stringBaseGB in order.
    ''' </summary>
    Public Const stringBase32GB As String = "0123456789" & "A" & "B" & "C" & "D" & "E" & "F" & "$" & _
                                            "H" & "J" & "K" & "L" & "M" & "N" & "P" & "R" & _
                                            "T" & "?" & "V" & "W" & "X" & "Y" & "Z"

#End Region

#Region " Print "

    Public stringType As String = ""
    Public stringWidth As String = ""
    Public stringAspect As String = ""
    Public stringSlash As String = "/"
    Public stringConstruction As String = ""
    Public stringRimDiameter As String = ""
    Public stringRimToRoad As String = ""
    Public stringTireHeight As String = ""
    Public stringLoad As String = ""
    Public stringSpeed As String = ""
    Public stringConditions As String = ""
    Public stringDOT As String = ""
    Public stringDateManufactured As String = ""
    Public Const stringconstNotApplicable As String = "Not/Applicable"
    Public Const stringconstNA As String = "N/A"
    Public Const stringconstSpace As String = " "
    Public Const stringconstLoadP As String = "Load range:"
    Public Const stringconstLoadLT As String = "Ply rating:"
    ''' <summary>
    ''' Evaluated once at module initialization; assigning stringMachineName later does not
    ''' change this header.
    ''' </summary>
    Public stringPrintHeader As String = "********************** TireCodes™  on " & stringMachineName & NewLine & _
            "********************** by " & My.Application.Info.CompanyName & " - " & My.Application.Info.Copyright & NewLine & _
            "********************** http://www.belrorel.com" & NewLine & _
            "********************** Enjoy!" & NewLine & NewLine
    Public stringMachineName As String = ""
    Public stringWholePage As String = ""
    Public int32LoadIndex As Int32 = 0
    Public int32SpeedIndex As Int32 = 0
    Public int32Conditions As Int32 = 0
    Public int32ConditionsIndex As Int32 = 0
    Public singleRimToRoad As Single = 0.0
    Public singleTireHeight As Single = 0.0
#End Region

#Region " TireCodes Variables "

    Public stringLicensee As String = ""
    Public stringSerial As String = ""
    Public stringKeySources As String = ""
    Public fileIn As String
    Public fileOut As String
    Public fileExt As String
    Public filePath As String
    Public booleanLicensed As Boolean = False
    Public stringTireCode As String = ""

#End Region

    ''' <summary>
    ''' Returns the MD5 of input as 32 lowercase hex characters. Encoding.Default is the
    ''' machine's ANSI code page, so non-ASCII input can hash differently on machines with other
    ''' code pages.
    ''' </summary>
    Function funcGetMd5Hash(ByVal input As String) As String
        ' Create a new instance of the MD5CryptoServiceProvider object.
        Dim md5Hasher As MD5 = MD5.Create()
        ' Convert the input string to a byte array and compute the hash.
        Dim arrayData() As Byte = md5Hasher.ComputeHash(System.Text.Encoding.Default.GetBytes(input))
        ' Create a new Stringbuilder to collect the bytes
        ' and create a string.
        Dim sBuilder As New System.Text.StringBuilder()
        ' Loop through each byte of the hashed data 
        ' and format each one as a hexadecimal string.
        Dim index As Int32
        For index = 0 To arrayData.Length - 1
            ' x2 pads each byte to two lowercase digits, e.g. 10 becomes 0a, keeping the
            ' result exactly 32 characters.
            sBuilder.Append(arrayData(index).ToString("x2"))
        Next index
        ' Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Shows the splash modally and returns only after the timer has closed it, so callers
    ''' block for about int32MillisecondsToDisplaySplashScreen milliseconds.
    ''' </summary>
    Public Sub subShowSplash()
        splashTimer = New Timer()
        AddHandler splashTimer.Tick, AddressOf TimerTick
        System.Windows.Forms.Application.DoEvents()
        splashTimer.Interval = int32MillisecondsToDisplaySplashScreen
        ' The timer must be running before ShowDialog, because ShowDialog does not return
        ' until the splash closes.
        splashTimer.Start()
        frmSplash = New TireCodesSplash()
        ' The modal message loop keeps delivering Tick on this thread, which is what ends the
        ' dialog.
        frmSplash.ShowDialog()
    End Sub

    ''' <summary> 
    ''' The Splash Screen is closed when the Timer execute.
    ''' </summary> 
    Private Sub TimerTick(ByVal sender As Object, ByVal e As EventArgs)
        ' Stop first so the timer cannot tick again and close the form a second time.
        splashTimer.Stop()
        frmSplash.Close()
    End Sub

End Module
