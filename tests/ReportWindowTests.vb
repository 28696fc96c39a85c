''' <summary>
''' Checks that closing the report only hides it and keeps its text, that the next file refills that
''' same window, and that exit disposes both windows.
''' </summary>
Public Class ReportWindowTests

    <Fact>
    Public Sub CloseHidesTheReportAndTheNextFileFillsTheSameWindow()
        Using program As New Program
            program.Open(Example)
            Dim report = program.Report
            report.TextBox90.Text = "Customer A"
            report.Button1.PerformClick()
            Assert.False(report.Visible)
            Assert.False(report.IsDisposed)
            Assert.Equal({"120745", "Customer A"}, {report.TextBox38.Text, report.TextBox90.Text})

            program.Open(ExampleWith((1, "99")))
            Assert.Same(report, program.Report)
            Assert.True(report.Visible)
            ' Parameter 1 set to 99 turns "120745" into "990745", and the typed customer text
            ' survives the reload.
            Assert.Equal({"990745", "Customer A"}, {report.TextBox38.Text, report.TextBox90.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesBothWindows()
        Using program As New Program
            program.Open(Example)
            program.Start.Button3.PerformClick()
            Assert.True(program.Report.IsDisposed)
            Assert.True(program.Start.IsDisposed)
        End Using
    End Sub

End Class
