''' <summary>
''' Opens export files through the start window's button, with DialogAnswerer typing the path into
''' the file dialog, then reads the report window's text boxes to check how each file is decoded.
''' Variant files come from ExampleWith, which rewrites integer values or drops Number tags in the
''' example export, or from WriteExport with whole texts. Each test builds its own Program, so the
''' windows and the collected message texts never carry over between tests.
''' </summary>
Public Class OpenExportTests

    Private Const NotAnExport As String = "File selected is not a Dorrero GALDENIX xml file"

    <Fact>
    Public Sub OpeningTheExampleShowsItDecodedInTheReport()
        Using program As New Program
            program.Open(Example)
            Dim report = program.Report
            ' Messages holds the text of every message box answered while the file dialog was
            ' open, so an empty list means opening raised no message.
            Assert.Empty(program.Messages)
            Assert.True(report.Visible)
            Assert.Equal("120745", report.TextBox38.Text)
            Assert.Equal("R2 03 1.04", report.TextBox2.Text)
            Assert.Equal({"CVL 1500", "Yes", "No", "Yes"}, {report.TextBox3.Text, report.TextBox4.Text, report.TextBox5.Text, report.TextBox6.Text})
            Assert.Equal({"Retract to Close", "Open on Position Limit", "Close on Thrust Limit"}, {report.TextBox8.Text, report.TextBox9.Text, report.TextBox10.Text})
            Assert.Equal("GX1500-2026-000123-CVL-BATCH-017", report.TextBox15.Text)
            Assert.Equal("25.5%", report.TextBox11.Text)
            Assert.Equal({"Go to Position", "26%"}, {report.TextBox18.Text, report.TextBox19.Text})
            Assert.Equal({"1", "9600", "17", "Modbus"}, {report.TextBox33.Text, report.TextBox34.Text, report.TextBox36.Text, report.TextBox37.Text})
            Assert.Equal("v1.20", report.TextBox80.Text)
            Assert.Equal({"Linear", "0%", "50%", "100%"}, {report.TextBox7.Text, report.TextBox40.Text, report.TextBox51.Text, report.TextBox76.Text})
            Assert.Equal("1.97 (Inches) / 49.99 (mm)", report.TextBox52.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnExportInAnotherLayoutIsReadTheSame()
        ' Windows line endings and tab indentation, an empty value for parameter 10, and 501 as
        ' the last parameter, so that the file ends soon after its value.
        Dim export = Regex.Replace(File.ReadAllText(Example), "\n\s*", vbCrLf & vbTab).Replace(">2550<", "><")
        ' The non-greedy match with Singleline removes each parameter numbered 1020 to 1029 or
        ' 1040 to 1049 only up to its own closing tag, across the new line breaks.
        export = Regex.Replace(export, "<Parameter>\s*<Number>10[24]\d</Number>.*?</Parameter>", "", RegexOptions.Singleline)
        Using program As New Program
            program.Open(WriteExport(export))
            Dim report = program.Report
            Assert.Empty(program.Messages)
            ' TextBox11 is expected to read "Parameter Unavailable" because of the emptied value,
            ' while the other three fields still match the example.
            Assert.Equal({"120745", "R2 03 1.04", "Parameter Unavailable", "v1.20"}, {report.TextBox38.Text, report.TextBox2.Text, report.TextBox11.Text, report.TextBox80.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FilesThatAreNotExportsGiveTheMessageAndNoReport()
        ' Shorter than ten characters, then long enough but without the root tag.
        For Each export In {"<a></a>", "<root></root>"}
            Using program As New Program
                program.Open(WriteExport(export))
                ' Both inputs must give exactly this one message, and the report stays hidden.
                Assert.Equal({NotAnExport}, program.Messages)
                Assert.False(program.Report.Visible)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ACancelledDialogDoesNothing()
        Using program As New Program
            ' A Nothing path makes DialogAnswerer press Cancel without typing any path.
            program.Open(Nothing)
            Assert.Empty(program.Messages)
            Assert.False(program.Report.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ARotaryModelIsShownInDegreesWithTorqueWording()
        Using program As New Program
            ' With parameter 34 set to 2310 and parameter 9 to 7, the model, the three direction
            ' texts and the stroke unit all differ from the example.
            program.Open(ExampleWith((34, "2310"), (9, "7")))
            Dim report = program.Report
            Assert.Equal("CVQ 1200", report.TextBox3.Text)
            Assert.Equal({"Anti-ClcokWise to Close", "Open on Torque Limit", "Close on Torque Limit"}, {report.TextBox8.Text, report.TextBox9.Text, report.TextBox10.Text})
            Assert.Equal("82.35 Degrees", report.TextBox52.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownModelCodeHasNoDirectionsOrStroke()
        Using program As New Program
            ' 2309 is one below the rotary code 2310, yet the report is expected to fall back to
            ' "unknown" and show no stroke.
            program.Open(ExampleWith((34, "2309")))
            Dim report = program.Report
            Assert.Equal("unknown", report.TextBox3.Text)
            Assert.Equal({"Unknown Actuator", "Unknown Actuator", "Unknown Actuator"}, {report.TextBox8.Text, report.TextBox9.Text, report.TextBox10.Text})
            Assert.Equal("Parameter Unavailable", report.TextBox52.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutBit11TheFieldbusRowsAreHidden()
        Using program As New Program
            ' 3 sets only the two lowest bits, so bit 11 is clear whichever way bits are counted.
            program.Open(ExampleWith((34, "3")))
            Dim report = program.Report
            Assert.False(report.Label36.Visible)
            Assert.False(report.Label37.Visible)
            Assert.Equal({"No", "N/A"}, {report.TextBox6.Text, report.TextBox33.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AMissingParameterShowsParameterUnavailable()
        Using program As New Program
            ' Nothing removes parameter 10's Number tag, leaving its Value with no number to be
            ' found by; the next assert checks that other parameters are still read.
            program.Open(ExampleWith((10, Nothing)))
            Assert.Equal("Parameter Unavailable", program.Report.TextBox11.Text)
            Assert.Equal("120745", program.Report.TextBox38.Text)
        End Using
    End Sub

End Class
