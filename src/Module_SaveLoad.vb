' Saves and restores the calculator's input values as a "Name=value" text file, and the main
' form's position and last file name as an INI text file beside the executable. The file dialogs
' and Load_INI set the shared FileName, and PrepareSaveLoadFolder derives SaveLoadFolder from it.
' SaveParams and LoadParams then read or write Form1's numeric boxes. Lines on both sides are
' parsed by ExtractParamName, so the key is whatever stands before the first "=".
' LimitFormPosition clamps the restored position so the window stays reachable.
Imports System
Imports System.IO
Imports System.Reflection

Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Windows.Forms

Imports CustomControlsLib

Imports System.Math

Module Module_SaveLoad

    ''' <summary>
    ''' Starts False. LoadFile clears it while LoadParams writes the controls and sets it True
    ''' afterwards.
    ''' </summary>
    Friend EventsAreEnabled As Boolean = False

#Region " LOAD AND SAVE "

    ''' <summary>
    ''' Path of the current parameter file. It is set by the dialogs or by Load_INI, may be relative
    ''' or Nothing, and is read by every save and load routine.
    ''' </summary>
    Friend FileName As String
    Friend SaveLoadFolder As String

    ''' <summary>
    ''' Only a normal window is clamped. A maximized or minimized form is left to the system.
    ''' </summary>
    Friend Sub LimitFormPosition(ByVal f As Form)
        If f.WindowState <> FormWindowState.Normal Then Exit Sub
        GetMaxScreenBounds()
        EnsureFormVisible(f)
    End Sub

    ''' <summary>
    ''' Largest right and bottom edge found over all screens. These fields start at 0 and are never
    ''' reset, so each call can only grow them.
    ''' </summary>
    Dim sw, sh As Integer

    ''' <summary>
    ''' With a 1920x1080 screen at (0,0) and a 1280x1024 screen at (1920,0), sw becomes 3200 and sh
    ''' becomes 1080.
    ''' </summary>
    Private Sub GetMaxScreenBounds()
        For Each s As Screen In Screen.AllScreens
            sw = Math.Max(sw, s.Bounds.Left + s.Bounds.Width)
            sh = Math.Max(sh, s.Bounds.Top + s.Bounds.Height)
        Next
    End Sub

    ''' <summary>
    ''' First caps the size to the desktop extent with a floor of 32x24. Then it keeps the top-left
    ''' corner at least 50 px inside the right and bottom edge.
    ''' </summary>
    Private Sub EnsureFormVisible(ByVal frm As Form)
        With frm
            .Width = Math.Min(.Width, sw)
            .Height = Math.Min(.Height, sh)

            .Width = Math.Max(.Width, 32)
            .Height = Math.Max(.Height, 24)

            .Left = Math.Min(.Left, sw - 50)
            .Top = Math.Min(.Top, sh - 50)

            ' Keeps Left+Width at least 100, so 100 px of the form remain on screen. A 400-wide
            ' form at Left -900 moves to -300. The top may sit at most 10 px above the screen.
            .Left = Math.Max(.Left, 100 - .Width)
            .Top = Math.Max(.Top, -10)
        End With
    End Sub

    ''' <summary>
    ''' When the form is maximized or minimized, its normal-state rectangle is returned, so the
    ''' saved position stays usable next time.
    ''' </summary>
    Friend Function GetFormRectangle(ByVal frm As Form) As Rectangle
        If frm.WindowState = FormWindowState.Normal Then
            Return frm.Bounds
        Else
            Return frm.RestoreBounds
        End If
    End Function
#End Region

#Region " TAB STRING "
    ''' <summary>
    ''' Pads after "=" so that values line up. "Form1_Top" has 9 characters and gets 13 spaces.
    ''' Names of 22 or more characters get none. A NaN value returns the bare name. Integer
    ''' arguments widen into this overload.
    ''' </summary>
    Private Function TabString(ByVal Name As String, Optional ByVal Value As Double = Double.NaN, Optional ByVal fmt As String = "") As String
        Dim nTab As Integer = Math.Max(0, 22 - Name.Length)
        If Double.IsNaN(Value) Then Return Name

        Return Name + "=" + StrDup(nTab, " ") + Value.ToString(fmt)

    End Function
    Private Function TabString(ByVal Name As String, ByVal Value As Boolean) As String
        Dim nTab As Integer = Math.Max(0, 22 - Name.Length)
        Return Name + "=" + StrDup(nTab, " ") + Value.ToString
    End Function

    Private Function TabString(ByVal Name As String, ByVal Value As String) As String
        Dim nTab As Integer = Math.Max(0, 22 - Name.Length)
        Return Name + "=" + StrDup(nTab, " ") + Value
    End Function
#End Region

#Region " CONVERT STRINGS TO SINGLE AND DOUBLE "
    ''' <summary>
    ''' Val reads only "." as a decimal point, so "2,5" is first made "2.5". A text that does not
    ''' start with a number gives 0.
    ''' </summary>
    Private Function Val_Single(ByVal l As String) As Single
        Return Val(Replace(l, ",", "."))
    End Function
    Private Function Val_Double(ByVal l As String) As Double
        Return Val(Replace(l, ",", "."))
    End Function
    ''' <summary>
    ''' Val returns a Double, which is rounded to the nearest Integer on return.
    ''' </summary>
    Private Function Val_Int(ByVal l As String) As Integer
        Return Val(Replace(l, ",", "."))
    End Function
#End Region

#Region " EXTRACT PARAM NAME "
    ' estrae dalla linea, il nome del parametro restituito, e il valore viene lasciato nella stringa

    Friend Function ExtractParamName(ByRef s As String) As String
        ' Splits at the first "=". "LedVoltage=   3.2" returns "LedVoltage" and leaves "3.2" in s.
        ' A line with no "=", such as a header, becomes the name in full and leaves s empty.
        Dim pName As String
        Dim n As Integer = InStr(s, "=")
        If n > 0 Then
            pName = Trim(Left(s, n - 1))
            s = Trim(Mid(s, n + 1))
        Else
            pName = Trim(s)
            s = ""
        End If
        Return pName
    End Function

    Private Function AssemblyName() As String
        Return Assembly.GetExecutingAssembly.GetName.Name
    End Function

    Friend Sub LoadFile()
        Dim f As New OpenFileDialog

        ' Runs before the dialog so it opens in the current file's folder, or in Docs when that
        ' folder is missing.
        PrepareSaveLoadFolder()

        f.InitialDirectory = SaveLoadFolder
        f.FileName = FileName
        f.DefaultExt = ".txt"
        f.AutoUpgradeEnabled = True
        f.Title = "Load script file"
        f.ValidateNames = False
        f.Filter = "Led Param Files ( .txt )|*.txt|All Files|*.*"

        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The full path is kept, so a file from any folder is found.
            FileName = f.FileName
            ' Brackets the load so that the controls are filled while the flag is False.
            EventsAreEnabled = False
            LoadParams()
            EventsAreEnabled = True
        End If
    End Sub

    Friend Sub SaveFileAs()
        Dim f As New SaveFileDialog

        PrepareSaveLoadFolder()

        f.InitialDirectory = SaveLoadFolder
        f.FileName = FileName
        f.DefaultExt = ".txt"
        f.AutoUpgradeEnabled = True
        f.Title = "Save script file"
        f.ValidateNames = False
        f.Filter = "Led Param Files ( .txt )|*.txt|All Files|*.*"

        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileName = f.FileName
            ' The suffix is added only when missing, compared case-insensitively. "array" becomes
            ' "array.txt" and "a.TXT" is kept.
            If FileName.EndsWith(".txt", System.StringComparison.InvariantCultureIgnoreCase) = False Then
                FileName = FileName + ".txt"
            End If
            SaveParams()
        End If
    End Sub

    Private Sub PrepareSaveLoadFolder()
        ' FileExists is False for a missing or Nothing FileName, and then the previous folder is
        ' kept.
        If My.Computer.FileSystem.FileExists(FileName) Then SaveLoadFolder = File_GetPath(FileName)
        If FolderExists(SaveLoadFolder) = False Then SaveLoadFolder = Application.StartupPath & "\Docs\"
    End Sub

    Function File_GetPath(ByVal str As String) As String
        Try
            ' Appends a backslash so that callers can concatenate a file name. If GetDirectoryName
            ' throws, the input comes back unchanged.
            Return System.IO.Path.GetDirectoryName(str) & "\"
        Catch
            Return str
        End Try
    End Function

    Function FolderExists(ByVal FolderName As String) As Boolean
        If FolderName Is Nothing Then Return False
        ' Nothing, or fewer than 2 characters, counts as missing.
        If FolderName.Length < 2 Then Return False
        FolderName = LCase(FolderName)
        Select Case FolderName
            ' After LCase, the drive roots a:\ to k:\ are accepted without asking the file system.
            ' Any other path is checked with DirectoryExists.
            Case "a:\", "b:\", "c:\", "d:\", "e:\", "f:\", "g:\", "h:\", "i:\", "j:\", "k:\"
                Return True
        End Select
        Return My.Computer.FileSystem.DirectoryExists(FolderName)
    End Function


    ' ============================================================================================
    ' Save_INI     [Sub]
    '     
    ' Salva nome del file e posizione del form
    ' ============================================================================================
    Friend Sub Save_INI()
        ' Any exception is caught and ignored, so a failed INI write shows no message.
        Try
            Dim s As String = Application.StartupPath & "\" & AssemblyName() & "_INI.txt"
            Dim ff As StreamWriter = IO.File.CreateText(s)
            ff.WriteLine(" Program Params")
            ff.WriteLine("===========================================")

            ff.WriteLine(TabString("FileName", FileName))

            ' Saves the normal-state position even when the form is closed while maximized.
            Dim fr As Rectangle = GetFormRectangle(Form1)
            ff.WriteLine(TabString("Form1_Top", fr.Top))
            ff.WriteLine(TabString("Form1_Left", fr.Left))

            ff.Close()
        Catch
        End Try
    End Sub

    ' ============================================================================================
    ' Load_INI     [Sub]
    '     
    ' Carica nome del file e posizione del form
    ' ============================================================================================
    Friend Sub Load_INI()
        Dim s As String = Application.StartupPath & "\" & AssemblyName() & "_INI.txt"
        ' With no INI file, the form keeps its designer position, which is still clamped below.
        If My.Computer.FileSystem.FileExists(s) Then

            Dim ff As StreamReader = IO.File.OpenText(s)
            Dim l As String
            While ff.EndOfStream = False
                l = ff.ReadLine
                Dim p As String = ExtractParamName(l)
                Select Case p
                    ' Keys are case-sensitive and unknown keys are skipped. The file name is taken
                    ' as the trimmed remainder of the line.
                    Case "FileName" : FileName = l

                    Case "Form1_Top" : Form1.Top = Val(l)
                    Case "Form1_Left" : Form1.Left = Val(l)

                End Select
            End While
            ff.Close()
            ' Mono centres a CenterScreen form after Load, over the position just read; Manual keeps it.
            Form1.StartPosition = FormStartPosition.Manual
        End If

        ' Runs whether or not the INI was read, so a position saved on a screen that has since
        ' been removed is pulled back into view.
        LimitFormPosition(Form1)
    End Sub

    ' ============================================================================================
    ' SaveParams     [Sub]
    '     
    ' Salva parametri
    ' ============================================================================================
    Friend Sub SaveParams()
        Dim ff As Integer
        Try
            ' FreeFile supplies an unused file number. OpenMode.Output creates the file or empties
            ' an existing one.
            ff = FreeFile()
            FileOpen(ff, FileName, OpenMode.Output, OpenAccess.Write)

            PrintLine(ff, " Program Params")
            PrintLine(ff, "===========================================")
            PrintLine(ff, "")
            PrintLine(ff, " Led Params")
            PrintLine(ff, "===========================================")
            ' TAB(22) starts each value at column 22. The "=" is written here because LoadParams
            ' and ExtractParamName split on it and trim the padding.
            PrintLine(ff, "LedBeamAngle=", TAB(22), Form1.txt_LedBeamAngle.NumericValue.ToString)
            PrintLine(ff, "LedMilliCandles=", TAB(22), Form1.txt_LedMilliCandles.NumericValue.ToString)
            PrintLine(ff, "LedVoltage=", TAB(22), Form1.txt_LedVoltage.NumericValue.ToString)
            PrintLine(ff, "LedCurrent=", TAB(22), Form1.txt_LedCurrent.NumericValue.ToString)

            PrintLine(ff, "")
            PrintLine(ff, " Array Params")
            PrintLine(ff, "===========================================")
            PrintLine(ff, "ArrayResistors=", TAB(22), Form1.txt_ArrayResistors.NumericValue.ToString)
            PrintLine(ff, "ArrayVoltageDrop=", TAB(22), Form1.txt_ArrayVoltageDrop.NumericValue.ToString)
            PrintLine(ff, "ArrayRows=", TAB(22), Form1.txt_ArrayRows.NumericValue.ToString)
            PrintLine(ff, "ArrayColumns=", TAB(22), Form1.txt_ArrayColumns.NumericValue.ToString)
            PrintLine(ff, "ArraySupplyVoltage=", TAB(22), Form1.txt_ArraySupplyVoltage.NumericValue.ToString)
            PrintLine(ff, "ArrayBeamAngle=", TAB(22), Form1.txt_ArrayBeamAngle.NumericValue.ToString)

            FileClose(ff)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' In Finally, so the title shows the chosen name even when writing failed.
            Form1.Text = "Led Array Calculator - " & Path.GetFileNameWithoutExtension(FileName)
        End Try

    End Sub

    ' ============================================================================================
    ' LoadParams     [Sub]
    '     
    ' Carica parametri
    ' ============================================================================================
    Friend Sub LoadParams()
        Dim l As String
        Dim p As String
        PrepareSaveLoadFolder()
        ' Makes a relative FileName resolve against SaveLoadFolder in the FileExists and FileOpen
        ' calls below.
        My.Computer.FileSystem.CurrentDirectory = SaveLoadFolder

        If My.Computer.FileSystem.FileExists(FileName) Then
            Dim ff As Integer = FreeFile()
            FileOpen(ff, FileName, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
            While EOF(ff) = False
                l = LineInput(ff)
                p = ExtractParamName(l)
                Select Case p
                    Case "LedBeamAngle" : Form1.txt_LedBeamAngle.NumericValue = Val_Single(l)
                    Case "LedMilliCandles" : Form1.txt_LedMilliCandles.NumericValue = Val_Single(l)
                    Case "LedVoltage" : Form1.txt_LedVoltage.NumericValue = Val_Single(l)
                    Case "LedCurrent" : Form1.txt_LedCurrent.NumericValue = Val_Single(l)

                    Case "ArrayResistors" : Form1.txt_ArrayResistors.NumericValue = Val_Single(l)
                    Case "ArrayVoltageDrop" : Form1.txt_ArrayVoltageDrop.NumericValue = Val_Single(l)
                    Case "ArrayRows" : Form1.txt_ArrayRows.NumericValue = Val_Single(l)
                    Case "ArrayColumns" : Form1.txt_ArrayColumns.NumericValue = Val_Single(l)
                    Case "ArraySupplyVoltage" : Form1.txt_ArraySupplyVoltage.NumericValue = Val_Single(l)
                    Case "ArrayBeamAngle" : Form1.txt_ArrayBeamAngle.NumericValue = Val_Single(l)

                    ' Headers, separators and unknown keys fall here and are ignored, so a missing
                    ' key leaves that control's value unchanged.
                    Case Else
                End Select
            End While
            FileClose(ff)
        End If

        ' The title and both recalculations run even when the file does not exist, so the form
        ' shows results for its current values.
        Form1.Text = "Pribevel - Led Array Calculator - " & Path.GetFileNameWithoutExtension(FileName)
        Form1.Calc_Led()
        Form1.Calc_Array()

    End Sub


#End Region

End Module
