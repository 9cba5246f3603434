Imports System.IO
Imports Xunit

Public Class MenuTests

    <Fact>
    Public Sub HelpAbout_ShowsNameAndVersionOverForm1AndItsButtonClosesIt()
        ' The Shown handler reads the labels and clicks OK from inside the dialog, because the
        ' menu click blocks until the window closes.
        OnNewForm1(Sub(f)
                       Dim about As Form_About = LedCalc.My.MyProject.Forms.Form_About
                       Dim shown As String = Nothing
                       Dim owner As Form = Nothing
                       AddHandler about.Shown, Sub()
                                                   shown = about.Label_Name.Text & " " & about.Label_Version.Text
                                                   owner = about.Owner
                                                   about.Button_OK.PerformClick()
                                               End Sub
                       f.Menu_About.PerformClick() ' returns when the dialog closes
                       ' My.Application.Info reads the version of the program that runs: here, the test runner.
                       Assert.Equal("Led Array Calculator Version " & Reflection.Assembly.GetEntryAssembly.GetName.Version.ToString, shown)
                       ' The owner is f, so the dialog was shown over Form1. It is no longer
                       ' visible after the click returns, so OK closed it.
                       Assert.Same(f, owner)
                       Assert.False(about.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Help_EveryDocumentThatTheHandlersOpenIsAPdfBesideTheExe()
        ' The twelve handlers open Application.StartupPath & "\Docs\Helps\<name>.pdf" for these six.
        Dim helps As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Docs", "Helps")
        ' The folder is found from Form1's own assembly, so the check looks beside the program's
        ' binary and not beside the test runner.
        For Each name As String In {"LedCal_Help_ENG", "LedCal_Help_ITA", "Measuring_Scales_ENG", "Measuring_Scales_ITA", "Measuring_Devices_ENG", "Measuring_Devices_ITA"}
            ' A PDF file begins with the ASCII header "%PDF-", so the first five characters read
            ' as text are enough to tell it from another file. A missing file makes the read
            ' throw.
            Assert.StartsWith("%PDF-", File.ReadAllText(Path.Combine(helps, name & ".pdf")))
        Next
    End Sub

End Class
