' Reads and writes keys in the "Settings" section of the INI file named by gffnINI, through the
' kernel32 ANSI profile functions, and rescales label fonts; gffnINI must hold the file path
' before GetINI or SetINI is called.
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices

Module modCommon
    Public oMain As Object
    Public gffnINI As String = ""

    Public Const IXVOVO_INI As String = "IxvoVo.ini"
    Public Const NS As String = ""
    Public Const S1 As String = " "
    Public Const S2 As String = "  "
    Public Const S3 As String = "   "
    Public Const S12 As String = "            "
    Public Const B_S As String = "\"
    Public Const SCORE_BOARD As String = "Электронное" & vbCrLf & "табло"
    Public Const BACK_COLOR_T_DEF As String = "Yellow"
    Public Const FORE_COLOR_T_DEF As String = "ControlText"
    Public Const BACK_COLOR_L_DEF As String = "Silver"
    Public Const FORE_COLOR_L_DEF As String = "Red"
    Public Const BACK_COLOR_R_DEF As String = "Gray"
    Public Const FORE_COLOR_R_DEF As String = "White"

    Public Sub NewFontSize(ByVal lbl As Label, ByVal sngKoeff As Single)
        ' The new font size is the label height times the coefficient, so a 40-pixel label with
        ' 0.5 gets a 20-point font.
        lbl.Font = New System.Drawing.Font(lbl.Font.Name, lbl.Height * sngKoeff, _
            lbl.Font.Style)
    End Sub

    Public Function GetINI(ByVal sKey As String, _
            ByVal sDefault As String) As String
        Dim iLen As Integer
        Dim sBuf As String
        ' The 255-space buffer caps the value returned by GetINI, and the call returns the count
        ' of characters copied, so the substring drops the unused padding.
        sBuf = Space(255)

        iLen = GetPrivateProfileString("Settings", sKey, _
            sDefault, sBuf, 255, gffnINI)

        GetINI = sBuf.Substring(0, iLen)
    End Function

    Public Sub SetINI(ByVal sKey As String, ByVal sValue As String)
        ' Line breaks become null characters, and the native call reads only up to the first null,
        ' so only the value's first line is stored.
        sValue = sValue.Replace(vbCr, vbNullChar)
        sValue = sValue.Replace(vbLf, vbNullChar)

        WritePrivateProfileString("Settings", sKey, sValue, gffnINI)
    End Sub

    Private Declare Function WritePrivateProfileString Lib "kernel32" _
        Alias "WritePrivateProfileStringA" ( _
        ByVal lpApplicationName As String, _
        ByVal lpKeyName As String, _
        ByVal lpString As String, _
        ByVal lpFileName As String) As Integer

    Private Declare Function GetPrivateProfileString Lib "kernel32" _
        Alias "GetPrivateProfileStringA" ( _
        ByVal lpApplicationName As String, _
        ByVal lpKeyName As String, _
        ByVal lpDefault As String, _
        ByVal lpReturnedString As String, _
        ByVal nSize As Integer, _
        ByVal lpFileName As String) As Integer
End Module
