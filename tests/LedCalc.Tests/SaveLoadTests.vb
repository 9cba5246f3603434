Imports System.IO
Imports Xunit

' The files are made in the folder that the program uses: LoadParams makes Docs\ beside the program
' the current folder at the start.
Public Class SaveLoadTests

    <Fact>
    Public Sub SaveThenLoad_RestoresAllTenParametersAndRecomputes()
        OnNewForm1(Sub(f)
                       Dim params() As CustomControlsLib.MyTextBox = {f.txt_LedBeamAngle, f.txt_LedMilliCandles, f.txt_LedVoltage, f.txt_LedCurrent,
                           f.txt_ArrayResistors, f.txt_ArrayVoltageDrop, f.txt_ArrayRows, f.txt_ArrayColumns, f.txt_ArraySupplyVoltage, f.txt_ArrayBeamAngle}
                       f.txt_LedBeamAngle.Text = "30"
                       f.txt_LedMilliCandles.Text = "12000"
                       f.txt_LedVoltage.Text = "3"
                       f.txt_LedCurrent.Text = "25"
                       f.txt_ArrayRows.Text = "5"
                       f.txt_ArrayColumns.Text = "2"
                       f.txt_ArrayResistors.Text = "80"
                       f.txt_ArrayBeamAngle.Text = "60"
                       ' The values are captured after the typing, so the computed boxes hold
                       ' values worked from the typed ones: 80 Ω × 25 mA = 2 V of drop, and 5 × 3
                       ' + 2 = 17 V of supply.
                       Dim saved() As Double = params.Select(Function(b) b.NumericValue).ToArray

                       FileName = "Test_SaveLoad.txt"
                       SaveParams()
                       ' After a save, the title carries the file name without its .txt extension.
                       ' "LedBeamAngle=" is 13 characters, so 8 spaces bring the value to column
                       ' 22.
                       Assert.Equal("Led Array Calculator - Test_SaveLoad", f.Text)
                       ' TAB(22) puts every value at print column 22.
                       Assert.Contains("LedBeamAngle=        30", File.ReadAllLines(FileName))

                       ' With events held off, every box is set to 7 without any recomputing. Any
                       ' parameter the load failed to restore would then show as 7.
                       EventsAreEnabled = False
                       For Each b As CustomControlsLib.MyTextBox In params
                           b.NumericValue = 7
                       Next
                       LoadParams() ' as File > Load does, with the events held off
                       EventsAreEnabled = True
                       File.Delete(FileName)

                       For i As Integer = 0 To params.Length - 1
                           Assert.Equal(saved(i), params(i).NumericValue, 5)
                       Next
                       ' These are recomputed after the load: 12 cd × 10.764 = 129.168 lux, and 17
                       ' V × 2 columns × 25 mA = 0.85 W.
                       Assert.Equal(129.168, f.txt_LedLux.NumericValue, 3)
                       Assert.Equal(17, f.txt_ArraySupplyVoltage.NumericValue, 5)
                       Assert.Equal(0.85, f.txt_ArraySupplyPower.NumericValue, 5)
                       ' After a load the title gains the prefix seen at start, which it did not
                       ' have after the save.
                       Assert.Equal("Pribevel - Led Array Calculator - Test_SaveLoad", f.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsAndLoad_UseTheFolderChosenInTheDialog()
        OnNewForm1(Sub(f)
                       Dim folder As String = Path.Combine(Path.GetTempPath, "LedCalc_Other")
                       Directory.CreateDirectory(folder)
                       Try
                           f.txt_LedMilliCandles.Text = "9000"
                           ' The answering timer must start before SaveFileAs, because the
                           ' dialog's modal loop holds this thread until a name is entered. The
                           ' name is typed without .txt, yet the file appears with it.
                           AnswerNextFileDialog(Path.Combine(folder, "Test_Other"))
                           SaveFileAs()
                           Assert.True(File.Exists(Path.Combine(folder, "Test_Other.txt")))

                           ' The box is changed first, so the 9000 seen after LoadFile can only
                           ' come from the file.
                           f.txt_LedMilliCandles.Text = "100"
                           AnswerNextFileDialog(Path.Combine(folder, "Test_Other.txt"))
                           LoadFile()
                           Assert.Equal(9000, f.txt_LedMilliCandles.NumericValue)
                       Finally
                           ' This runs even when an assertion fails, so a failing test does not
                           ' leave the folder behind.
                           Directory.Delete(folder, True)
                       End Try
                   End Sub)
    End Sub

    <Fact>
    Public Sub Load_IgnoresUnknownNamesAndLeavesMissingKeysAlone()
        OnNewForm1(Sub(f)
                       f.txt_ArrayRows.Text = "4"
                       FileName = "Test_Partial.txt"
                       ' The header line has no "=", and Colour is an unknown name. Only the
                       ' LedMilliCandles line changes a box.
                       File.WriteAllLines(FileName, {" Program Params", "Colour=         red", "LedMilliCandles=     9000,5"})
                       LoadParams()
                       File.Delete(FileName)

                       ' A comma is read as the decimal point.
                       Assert.Equal(9000.5, f.txt_LedMilliCandles.NumericValue, 5)
                       ' 9000.5 mcd gives 9.0005 × 10.764 = 96.88138 lux. The file names no rows,
                       ' so the typed 4 stays and the supply stays 4 × 3.2 + 2.4 = 15.2 V.
                       Assert.Equal(96.88138, f.txt_LedLux.NumericValue, 5)
                       Assert.Equal(20, f.txt_LedBeamAngle.NumericValue)
                       Assert.Equal(4, f.txt_ArrayRows.NumericValue)
                       Assert.Equal(15.2, f.txt_ArraySupplyVoltage.NumericValue, 9)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Restart_ComesBackWithTheLastFileAndPosition()
        OnNewForm1(Sub(f)
                       f.txt_LedMilliCandles.Text = "9000"
                       FileName = "Test_Restart.txt"
                       SaveParams()
                       f.Location = New Point(123, 45)
                       f.Close() ' FormClosing runs Save_INI

                       ' FileName is cleared and events are held off, as at a first start, so the
                       ' name and the values can only come back through the INI file.
                       FileName = Nothing
                       EventsAreEnabled = False
                       ' The closed Form1 has been disposed, so My.Forms hands out a new instance
                       ' here.
                       Dim restarted As Form1 = LedCalc.My.MyProject.Forms.Form1
                       restarted.Show() ' Form1_Load runs Load_INI, then LoadParams
                       ' File.Delete uses the FileName restored from the INI file, so the cleanup
                       ' itself depends on the restore having worked.
                       File.Delete(FileName)
                       restarted.Dispose()

                       Assert.Equal("Test_Restart.txt", FileName)
                       Assert.Equal(New Point(123, 45), restarted.Location)
                       Assert.Equal(9000, restarted.txt_LedMilliCandles.NumericValue)
                   End Sub)
    End Sub

    <Fact>
    Public Sub LimitFormPosition_BringsAWindowOffTheScreensBack()
        OnNewForm1(Sub(f)
                       Dim screens As Rectangle = Screen.PrimaryScreen.Bounds
                       f.Location = New Point(5000, 5000)
                       LimitFormPosition(f)
                       ' A window past the right and bottom edges is pulled back to 50 pixels
                       ' inside the primary screen. On a 1920 × 1080 screen that is (1870, 1030).
                       Assert.Equal(New Point(screens.Right - 50, screens.Bottom - 50), f.Location)

                       f.Location = New Point(-5000, -5000)
                       LimitFormPosition(f)
                       ' Past the left and top edges, 100 pixels of the window's width stay
                       ' showing and its top goes to −10. A 600-pixel-wide window goes to (−500,
                       ' −10).
                       Assert.Equal(New Point(100 - f.Width, -10), f.Location)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ExtractParamName_SplitsAtTheFirstEqualsOnly()
        Dim line As String = " Name = a=b "
        ' The name is the trimmed text before the first "=". The line is passed by reference and
        ' left as the trimmed rest, "a=b", keeping the second "=".
        Assert.Equal("Name", ExtractParamName(line))
        Assert.Equal("a=b", line)

        line = " Led Params"
        ' With no "=", the whole trimmed line is the name and the line is left empty.
        Assert.Equal("Led Params", ExtractParamName(line))
        Assert.Equal("", line)
    End Sub

    <Fact>
    Public Sub FolderExists_Rules()
        ' Nothing and a bare "/" give False, while the drive root "K:\" is expected to give True.
        ' A real folder passes and a missing subfolder fails.
        Assert.False(FolderExists(Nothing))
        Assert.False(FolderExists("/"))
        Assert.True(FolderExists("K:\"))
        Assert.True(FolderExists(Path.GetTempPath))
        Assert.False(FolderExists(Path.Combine(Path.GetTempPath, "no such folder")))
    End Sub

End Class
