''' <summary>
''' Prints the report through its print button into a PreviewPrintController, so pages are drawn in
''' memory and counted instead of sent to a printer, while DialogAnswerer presses the print dialog's
''' button.
''' </summary>
Public Class PrintTests

    Private Shared Function Print(report As Form2, button As String) As Integer
        Dim pages As New PreviewPrintController
        report.PrintDocument1.PrintController = pages
        Using New DialogAnswerer(button)
            report.Button2.PerformClick()
        End Using
        Return pages.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub EachPrintGivesTwoPagesStartingAtPageOne()
        Using program As New Program
            program.Open(Example)
            program.Report.TextBox90.Text = "Customer A"
            Assert.Equal(2, Print(program.Report, "OK"))
            Assert.Equal(2, Print(program.Report, "OK"))
            ' A job stopped after page one, then a whole one.
            Dim stopAfterPageOne As PrintPageEventHandler = Sub(sender, e) e.Cancel = True
            ' Added after the report's own handler, this one runs after it on page one and cancels
            ' the job there, so the preview holds one page.
            AddHandler program.Report.PrintDocument1.PrintPage, stopAfterPageOne
            Assert.Equal(1, Print(program.Report, "OK"))
            RemoveHandler program.Report.PrintDocument1.PrintPage, stopAfterPageOne
            Assert.Equal(2, Print(program.Report, "OK"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelPrintsNothing()
        Using program As New Program
            program.Open(Example)
            Assert.Equal(0, Print(program.Report, "Cancel"))
        End Using
    End Sub

End Class
