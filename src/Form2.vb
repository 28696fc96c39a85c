' Shows a form of label and text box pairs and prints them as a fixed two-page sheet. At load, the
' form's height is cut to end just below Button1. Button1 hides the form instead of closing it, so
' the instance and its entered values remain. Button2 starts PrintDocument1 after the print dialog
' returns OK. BeginPrint and PrintPage then share pageNumber: the first PrintPage call draws page
' one and asks for another page, and the second call draws page two and ends the job. The save
' dialog's FileOk handler opens the chosen file, keeps its path in savefile1 and closes it
' straight away.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that methods with a Handles clause can bind to them, as Label6_Click
    ''' does for Label6; Label9, Label11, Label13, Label15, Label16, Label6 and Label4 are drawn on
    ''' page one, and TextBox35 and Label34 on page two.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Full path of the file last chosen in SaveFileDialog1. It is set by FileOk.
    ''' </summary>
    Dim savefile1 As String

    ''' <summary>
    ''' Sets the outer height to Button1's bottom edge plus 30 pixels. For example, Button1.Top 400
    ''' and Height 23 give 453. Me.Height includes the title bar and borders, so the visible gap
    ''' under the button is less than 30, and any control placed lower than Button1 is cut off.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = Button1.Top + Button1.Height + 30
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide keeps the form object and its text box contents, so showing the same instance again
        ' brings back what was typed.
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Nothing prints unless the user confirms with OK. Print raises BeginPrint once and then
        ' raises PrintPage until a handler sets HasMorePages to False.
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Page counter of PrintPage, kept between its calls: 1 draws the first page and 2 draws the
    ''' second. BeginPrint sets it back to 1, so each job starts on page one, even after a job that
    ''' was cancelled or failed after page one.
    ''' </summary>
    Dim pageNumber As Integer = 1

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Runs once per Print call, before the first PrintPage, so page one is always drawn first.
        pageNumber = 1
    End Sub

    ''' <summary>
    ''' Each call draws one page at fixed coordinates, in the printer Graphics' default unit of
    ''' hundredths of an inch. Every control is drawn with its own Font but always with a black
    ''' brush. Labels sit in one x column and their values in a second, with rows 30 units apart.
    ''' Text is neither clipped nor wrapped, so a value at x 250 that is wider than 150 units runs
    ''' into the column starting at x 400.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If pageNumber = 1 Then

            ' The image is drawn with its top-left corner at (50, 60) and is not scaled into a
            ' box, so a large image can reach under the header at x 350 or the rows starting at y
            ' 300.
            e.Graphics.DrawImageUnscaled(PictureBox2.Image, 50, 60)
            e.Graphics.DrawString(Label38.Text, Label38.Font, Brushes.Black, 350, 60)

            ' Left block of three rows at y 390, 420 and 450, with labels at x 50 and values at x
            ' 250.
            e.Graphics.DrawString(Label1.Text, Label1.Font, Brushes.Black, 50, 390)
            e.Graphics.DrawString(Label3.Text, Label3.Font, Brushes.Black, 50, 420)
            e.Graphics.DrawString(Label2.Text, Label2.Font, Brushes.Black, 50, 450)
            e.Graphics.DrawString(TextBox38.Text, TextBox38.Font, Brushes.Black, 250, 390)
            e.Graphics.DrawString(TextBox3.Text, TextBox3.Font, Brushes.Black, 250, 420)
            e.Graphics.DrawString(TextBox2.Text, TextBox2.Font, Brushes.Black, 250, 450)

            ' Right block of four rows from y 390 to 480, with labels at x 400 and values at x
            ' 600; its fourth row, at 480, lies just above the left column's next group at 500.
            e.Graphics.DrawString(Label15.Text, Label15.Font, Brushes.Black, 400, 390)
            e.Graphics.DrawString(Label39.Text, Label39.Font, Brushes.Black, 400, 420)
            e.Graphics.DrawString(Label52.Text, Label52.Font, Brushes.Black, 400, 450)
            e.Graphics.DrawString(Label16.Text, Label16.Font, Brushes.Black, 400, 480)
            e.Graphics.DrawString(TextBox15.Text, TextBox15.Font, Brushes.Black, 600, 390)
            e.Graphics.DrawString(TextBox80.Text, TextBox80.Font, Brushes.Black, 600, 420)
            e.Graphics.DrawString(TextBox52.Text, TextBox52.Font, Brushes.Black, 600, 450)
            e.Graphics.DrawString(TextBox16.Text, TextBox16.Font, Brushes.Black, 600, 480)

            ' Six rows from y 500 to 650 in the left columns. Controls are paired by row and not
            ' by number: Label10 shares row 590 with TextBox12.
            e.Graphics.DrawString(Label8.Text, Label8.Font, Brushes.Black, 50, 500)
            e.Graphics.DrawString(Label9.Text, Label9.Font, Brushes.Black, 50, 530)
            e.Graphics.DrawString(Label11.Text, Label11.Font, Brushes.Black, 50, 560)
            e.Graphics.DrawString(Label10.Text, Label10.Font, Brushes.Black, 50, 590)
            e.Graphics.DrawString(Label13.Text, Label13.Font, Brushes.Black, 50, 620)
            e.Graphics.DrawString(Label14.Text, Label14.Font, Brushes.Black, 50, 650)

            e.Graphics.DrawString(TextBox8.Text, TextBox8.Font, Brushes.Black, 250, 500)
            e.Graphics.DrawString(TextBox9.Text, TextBox9.Font, Brushes.Black, 250, 530)
            e.Graphics.DrawString(TextBox10.Text, TextBox10.Font, Brushes.Black, 250, 560)
            e.Graphics.DrawString(TextBox12.Text, TextBox12.Font, Brushes.Black, 250, 590)
            e.Graphics.DrawString(TextBox13.Text, TextBox13.Font, Brushes.Black, 250, 620)
            e.Graphics.DrawString(TextBox14.Text, TextBox14.Font, Brushes.Black, 250, 650)

            ' Next left group of six rows, from y 700 to 850, a 50-unit gap below the previous
            ' group.
            e.Graphics.DrawString(Label27.Text, Label27.Font, Brushes.Black, 50, 700)
            e.Graphics.DrawString(Label28.Text, Label28.Font, Brushes.Black, 50, 730)
            e.Graphics.DrawString(Label29.Text, Label29.Font, Brushes.Black, 50, 760)
            e.Graphics.DrawString(Label30.Text, Label30.Font, Brushes.Black, 50, 790)
            e.Graphics.DrawString(Label31.Text, Label31.Font, Brushes.Black, 50, 820)
            e.Graphics.DrawString(Label32.Text, Label32.Font, Brushes.Black, 50, 850)

            e.Graphics.DrawString(TextBox27.Text, TextBox27.Font, Brushes.Black, 250, 700)
            e.Graphics.DrawString(TextBox28.Text, TextBox28.Font, Brushes.Black, 250, 730)
            e.Graphics.DrawString(TextBox29.Text, TextBox29.Font, Brushes.Black, 250, 760)
            e.Graphics.DrawString(TextBox30.Text, TextBox30.Font, Brushes.Black, 250, 790)
            e.Graphics.DrawString(TextBox31.Text, TextBox31.Font, Brushes.Black, 250, 820)
            e.Graphics.DrawString(TextBox32.Text, TextBox32.Font, Brushes.Black, 250, 850)

            ' Only two labels are drawn here, at y 900 and 930, but values are drawn at 900, 930
            ' and 960, so TextBox34's value at 960 prints with no label beside it.
            e.Graphics.DrawString(Label6.Text, Label6.Font, Brushes.Black, 50, 900)
            e.Graphics.DrawString(Label33.Text, Label33.Font, Brushes.Black, 50, 930)
            ' In VB a string compared with Nothing is compared as an empty string, so an empty
            ' TextBox36 makes this test True and skips Label36. Row 990 is then left blank.
            If TextBox36.Text = Nothing Then
            Else
                e.Graphics.DrawString(Label36.Text, Label36.Font, Brushes.Black, 50, 990)
            End If
            ' Same rule for row 1020: Label37 is printed only when TextBox37 holds text.
            If TextBox37.Text = Nothing Then
            Else
                e.Graphics.DrawString(Label37.Text, Label37.Font, Brushes.Black, 50, 1020)
            End If

            e.Graphics.DrawString(TextBox6.Text, TextBox6.Font, Brushes.Black, 250, 900)
            e.Graphics.DrawString(TextBox33.Text, TextBox33.Font, Brushes.Black, 250, 930)
            e.Graphics.DrawString(TextBox34.Text, TextBox34.Font, Brushes.Black, 250, 960)

            ' Uses the same condition as the label test above, so the label and value at y 990
            ' always appear or disappear together.
            If TextBox36.Text = Nothing Then
            Else
                e.Graphics.DrawString(TextBox36.Text, TextBox36.Font, Brushes.Black, 250, 990)
            End If
            If TextBox37.Text = Nothing Then
            Else
                e.Graphics.DrawString(TextBox37.Text, TextBox37.Font, Brushes.Black, 250, 1020)
            End If

            ' Right-column pairs at y 570 and 600, then five more from 690 to 810, with labels at
            ' x 400 and values at x 600. These rows fall between the left-column rows, whose
            ' values end before x 400 only when they are short.
            e.Graphics.DrawString(Label4.Text, Label4.Font, Brushes.Black, 400, 570)
            e.Graphics.DrawString(Label5.Text, Label5.Font, Brushes.Black, 400, 600)
            e.Graphics.DrawString(TextBox4.Text, TextBox4.Font, Brushes.Black, 600, 570)
            e.Graphics.DrawString(TextBox5.Text, TextBox5.Font, Brushes.Black, 600, 600)
            e.Graphics.DrawString(Label17.Text, Label17.Font, Brushes.Black, 400, 690)
            e.Graphics.DrawString(Label18.Text, Label18.Font, Brushes.Black, 400, 720)
            e.Graphics.DrawString(Label19.Text, Label19.Font, Brushes.Black, 400, 750)
            e.Graphics.DrawString(Label20.Text, Label20.Font, Brushes.Black, 400, 780)
            e.Graphics.DrawString(Label21.Text, Label21.Font, Brushes.Black, 400, 810)
            e.Graphics.DrawString(TextBox17.Text, TextBox17.Font, Brushes.Black, 600, 690)
            e.Graphics.DrawString(TextBox18.Text, TextBox18.Font, Brushes.Black, 600, 720)
            e.Graphics.DrawString(TextBox19.Text, TextBox19.Font, Brushes.Black, 600, 750)
            e.Graphics.DrawString(TextBox20.Text, TextBox20.Font, Brushes.Black, 600, 780)
            e.Graphics.DrawString(TextBox21.Text, TextBox21.Font, Brushes.Black, 600, 810)

            ' Optional header pairs at the top right: labels at x 400, values at x 565, one fixed
            ' row per box at y 120, 150, 180, 210, 240 and 270. Rows do not move up, so if only
            ' TextBox95 has text it prints at y 270 and the rows above it stay blank. The order of
            ' these tests does not matter because every y is fixed.
            If TextBox90.Text = "" Then
            Else
                e.Graphics.DrawString(Label79.Text, Label79.Font, Brushes.Black, 400, 120)
                e.Graphics.DrawString(TextBox90.Text, TextBox90.Font, Brushes.Black, 565, 120)
            End If
            If TextBox91.Text = "" Then
            Else
                e.Graphics.DrawString(Label80.Text, Label80.Font, Brushes.Black, 400, 150)
                e.Graphics.DrawString(TextBox91.Text, TextBox91.Font, Brushes.Black, 565, 150)
            End If
            If TextBox93.Text = "" Then
            Else
                e.Graphics.DrawString(Label81.Text, Label81.Font, Brushes.Black, 400, 180)
                e.Graphics.DrawString(TextBox93.Text, TextBox93.Font, Brushes.Black, 565, 180)
            End If
            If TextBox96.Text = "" Then
            Else
                ' TextBox96's pair sits on the left under the image, with its value at x 110, only
                ' 60 units after its label.
                e.Graphics.DrawString(Label82.Text, Label82.Font, Brushes.Black, 50, 300)
                e.Graphics.DrawString(TextBox96.Text, TextBox96.Font, Brushes.Black, 110, 300)
            End If

            If TextBox92.Text = "" Then
            Else
                e.Graphics.DrawString(Label83.Text, Label83.Font, Brushes.Black, 400, 210)
                e.Graphics.DrawString(TextBox92.Text, TextBox92.Font, Brushes.Black, 565, 210)
            End If
            If TextBox94.Text = "" Then
            Else
                e.Graphics.DrawString(Label84.Text, Label84.Font, Brushes.Black, 400, 240)
                e.Graphics.DrawString(TextBox94.Text, TextBox94.Font, Brushes.Black, 565, 240)
            End If
            If TextBox95.Text = "" Then
            Else
                e.Graphics.DrawString(Label85.Text, Label85.Font, Brushes.Black, 400, 270)
                e.Graphics.DrawString(TextBox95.Text, TextBox95.Font, Brushes.Black, 565, 270)
            End If
            pageNumber = pageNumber + 1
            ' True makes PrintDocument raise PrintPage again for the same job, which takes the
            ' pageNumber = 2 branch.
            e.HasMorePages = True
        ElseIf pageNumber = 2 Then
            ' Page two repeats the image, the Label38 header and the optional header pairs at the
            ' same positions, so both pages share the same top.
            e.Graphics.DrawImageUnscaled(PictureBox2.Image, 50, 60)
            e.Graphics.DrawString(Label38.Text, Label38.Font, Brushes.Black, 350, 60)

            If TextBox90.Text = "" Then
            Else
                e.Graphics.DrawString(Label79.Text, Label79.Font, Brushes.Black, 400, 120)
                e.Graphics.DrawString(TextBox90.Text, TextBox90.Font, Brushes.Black, 565, 120)
            End If
            If TextBox91.Text = "" Then
            Else
                e.Graphics.DrawString(Label80.Text, Label80.Font, Brushes.Black, 400, 150)
                e.Graphics.DrawString(TextBox91.Text, TextBox91.Font, Brushes.Black, 565, 150)
            End If
            If TextBox93.Text = "" Then
            Else
                e.Graphics.DrawString(Label81.Text, Label81.Font, Brushes.Black, 400, 180)
                e.Graphics.DrawString(TextBox93.Text, TextBox93.Font, Brushes.Black, 565, 180)
            End If

            If TextBox96.Text = "" Then
            Else
                If TextBox96.Text = "" Then
                Else
                    e.Graphics.DrawString(Label82.Text, Label82.Font, Brushes.Black, 50, 300)
                    e.Graphics.DrawString(TextBox96.Text, TextBox96.Font, Brushes.Black, 110, 300)
                End If
            End If

            If TextBox92.Text = "" Then
            Else
                e.Graphics.DrawString(Label83.Text, Label83.Font, Brushes.Black, 400, 210)
                e.Graphics.DrawString(TextBox92.Text, TextBox92.Font, Brushes.Black, 565, 210)
            End If
            If TextBox94.Text = "" Then
            Else
                e.Graphics.DrawString(Label84.Text, Label84.Font, Brushes.Black, 400, 240)
                e.Graphics.DrawString(TextBox94.Text, TextBox94.Font, Brushes.Black, 565, 240)
            End If
            If TextBox95.Text = "" Then
            Else
                e.Graphics.DrawString(Label85.Text, Label85.Font, Brushes.Black, 400, 270)
                e.Graphics.DrawString(TextBox95.Text, TextBox95.Font, Brushes.Black, 565, 270)
            End If

            ' Seven left rows from y 360 to 540, labels at x 50 and values at x 250; Label12 and
            ' Label26 pair with TextBox11 and TextBox26 by row.
            e.Graphics.DrawString(Label53.Text, Label53.Font, Brushes.Black, 50, 360)
            e.Graphics.DrawString(Label54.Text, Label54.Font, Brushes.Black, 50, 390)
            e.Graphics.DrawString(Label55.Text, Label55.Font, Brushes.Black, 50, 420)
            e.Graphics.DrawString(Label56.Text, Label56.Font, Brushes.Black, 50, 450)
            e.Graphics.DrawString(Label12.Text, Label12.Font, Brushes.Black, 50, 480)
            e.Graphics.DrawString(Label57.Text, Label57.Font, Brushes.Black, 50, 510)
            e.Graphics.DrawString(Label26.Text, Label26.Font, Brushes.Black, 50, 540)
            e.Graphics.DrawString(TextBox53.Text, TextBox53.Font, Brushes.Black, 250, 360)
            e.Graphics.DrawString(TextBox54.Text, TextBox54.Font, Brushes.Black, 250, 390)
            e.Graphics.DrawString(TextBox55.Text, TextBox55.Font, Brushes.Black, 250, 420)
            e.Graphics.DrawString(TextBox56.Text, TextBox56.Font, Brushes.Black, 250, 450)
            e.Graphics.DrawString(TextBox11.Text, TextBox11.Font, Brushes.Black, 250, 480)
            e.Graphics.DrawString(TextBox57.Text, TextBox57.Font, Brushes.Black, 250, 510)
            e.Graphics.DrawString(TextBox26.Text, TextBox26.Font, Brushes.Black, 250, 540)


            ' Five rows from y 600 to 720. Values move to x 325, leaving labels 275 units before
            ' their text runs into the values.
            e.Graphics.DrawString(Label62.Text, Label62.Font, Brushes.Black, 50, 600)
            e.Graphics.DrawString(Label63.Text, Label63.Font, Brushes.Black, 50, 630)
            e.Graphics.DrawString(Label64.Text, Label64.Font, Brushes.Black, 50, 660)
            e.Graphics.DrawString(Label65.Text, Label65.Font, Brushes.Black, 50, 690)
            e.Graphics.DrawString(Label66.Text, Label66.Font, Brushes.Black, 50, 720)

            e.Graphics.DrawString(TextBox62.Text, TextBox62.Font, Brushes.Black, 325, 600)
            e.Graphics.DrawString(TextBox63.Text, TextBox63.Font, Brushes.Black, 325, 630)
            e.Graphics.DrawString(TextBox64.Text, TextBox64.Font, Brushes.Black, 325, 660)
            e.Graphics.DrawString(TextBox65.Text, TextBox65.Font, Brushes.Black, 325, 690)
            e.Graphics.DrawString(TextBox66.Text, TextBox66.Font, Brushes.Black, 325, 720)


            ' Six rows from y 780 to 930, also with values at x 325.
            e.Graphics.DrawString(Label58.Text, Label58.Font, Brushes.Black, 50, 780)
            e.Graphics.DrawString(Label59.Text, Label59.Font, Brushes.Black, 50, 810)
            e.Graphics.DrawString(Label23.Text, Label23.Font, Brushes.Black, 50, 840)
            e.Graphics.DrawString(Label24.Text, Label24.Font, Brushes.Black, 50, 870)
            e.Graphics.DrawString(Label25.Text, Label25.Font, Brushes.Black, 50, 900)
            e.Graphics.DrawString(Label60.Text, Label60.Font, Brushes.Black, 50, 930)

            e.Graphics.DrawString(TextBox58.Text, TextBox58.Font, Brushes.Black, 325, 780)
            e.Graphics.DrawString(TextBox59.Text, TextBox59.Font, Brushes.Black, 325, 810)
            e.Graphics.DrawString(TextBox23.Text, TextBox23.Font, Brushes.Black, 325, 840)
            e.Graphics.DrawString(TextBox24.Text, TextBox24.Font, Brushes.Black, 325, 870)
            e.Graphics.DrawString(TextBox25.Text, TextBox25.Font, Brushes.Black, 325, 900)
            e.Graphics.DrawString(TextBox60.Text, TextBox60.Font, Brushes.Black, 325, 930)

            ' Right block: Label34 with TextBox35 at y 360 is drawn above Label7 with TextBox7 at
            ' y 390. At y 420, the label Label40 is drawn in the value column at x 650, beside
            ' Label42.
            e.Graphics.DrawString(Label7.Text, Label7.Font, Brushes.Black, 450, 390)
            e.Graphics.DrawString(Label34.Text, Label34.Font, Brushes.Black, 450, 360)
            e.Graphics.DrawString(TextBox7.Text, TextBox7.Font, Brushes.Black, 650, 390)
            e.Graphics.DrawString(TextBox35.Text, TextBox35.Font, Brushes.Black, 650, 360)
            e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Black, 450, 420)
            e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Black, 650, 420)

            ' Twenty-one labels at x 490, from y 450 to 1050 in steps of 30, since (1050 − 450) /
            ' 30 + 1 = 21. Each is matched by row to the text box drawn at the same y from x 690;
            ' for example, Label41 at y 450 pairs with TextBox40.
            e.Graphics.DrawString(Label41.Text, Label41.Font, Brushes.Black, 490, 450)
            e.Graphics.DrawString(Label44.Text, Label44.Font, Brushes.Black, 490, 480)
            e.Graphics.DrawString(Label45.Text, Label45.Font, Brushes.Black, 490, 510)
            e.Graphics.DrawString(Label46.Text, Label46.Font, Brushes.Black, 490, 540)
            e.Graphics.DrawString(Label47.Text, Label47.Font, Brushes.Black, 490, 570)
            e.Graphics.DrawString(Label48.Text, Label48.Font, Brushes.Black, 490, 600)
            e.Graphics.DrawString(Label49.Text, Label49.Font, Brushes.Black, 490, 630)
            e.Graphics.DrawString(Label50.Text, Label50.Font, Brushes.Black, 490, 660)
            e.Graphics.DrawString(Label51.Text, Label51.Font, Brushes.Black, 490, 690)
            e.Graphics.DrawString(Label67.Text, Label67.Font, Brushes.Black, 490, 720)
            e.Graphics.DrawString(Label69.Text, Label69.Font, Brushes.Black, 490, 750)
            e.Graphics.DrawString(Label71.Text, Label71.Font, Brushes.Black, 490, 780)
            e.Graphics.DrawString(Label74.Text, Label74.Font, Brushes.Black, 490, 810)
            e.Graphics.DrawString(Label75.Text, Label75.Font, Brushes.Black, 490, 840)
            e.Graphics.DrawString(Label76.Text, Label76.Font, Brushes.Black, 490, 870)
            e.Graphics.DrawString(Label77.Text, Label77.Font, Brushes.Black, 490, 900)
            e.Graphics.DrawString(Label78.Text, Label78.Font, Brushes.Black, 490, 930)
            e.Graphics.DrawString(Label68.Text, Label68.Font, Brushes.Black, 490, 960)
            e.Graphics.DrawString(Label70.Text, Label70.Font, Brushes.Black, 490, 990)
            e.Graphics.DrawString(Label73.Text, Label73.Font, Brushes.Black, 490, 1020)
            e.Graphics.DrawString(Label72.Text, Label72.Font, Brushes.Black, 490, 1050)

            ' Twenty-one values to match the labels above, pairing by y; for example, TextBox76 at
            ' y 1050 goes with Label72.
            e.Graphics.DrawString(TextBox40.Text, TextBox40.Font, Brushes.Black, 690, 450)
            e.Graphics.DrawString(TextBox41.Text, TextBox41.Font, Brushes.Black, 690, 480)
            e.Graphics.DrawString(TextBox42.Text, TextBox42.Font, Brushes.Black, 690, 510)
            e.Graphics.DrawString(TextBox44.Text, TextBox44.Font, Brushes.Black, 690, 540)
            e.Graphics.DrawString(TextBox45.Text, TextBox45.Font, Brushes.Black, 690, 570)
            e.Graphics.DrawString(TextBox46.Text, TextBox46.Font, Brushes.Black, 690, 600)
            e.Graphics.DrawString(TextBox47.Text, TextBox47.Font, Brushes.Black, 690, 630)
            e.Graphics.DrawString(TextBox48.Text, TextBox48.Font, Brushes.Black, 690, 660)
            e.Graphics.DrawString(TextBox49.Text, TextBox49.Font, Brushes.Black, 690, 690)
            e.Graphics.DrawString(TextBox50.Text, TextBox50.Font, Brushes.Black, 690, 720)
            e.Graphics.DrawString(TextBox51.Text, TextBox51.Font, Brushes.Black, 690, 750)
            e.Graphics.DrawString(TextBox67.Text, TextBox67.Font, Brushes.Black, 690, 780)
            e.Graphics.DrawString(TextBox68.Text, TextBox68.Font, Brushes.Black, 690, 810)
            e.Graphics.DrawString(TextBox69.Text, TextBox69.Font, Brushes.Black, 690, 840)
            e.Graphics.DrawString(TextBox70.Text, TextBox70.Font, Brushes.Black, 690, 870)
            e.Graphics.DrawString(TextBox71.Text, TextBox71.Font, Brushes.Black, 690, 900)
            e.Graphics.DrawString(TextBox72.Text, TextBox72.Font, Brushes.Black, 690, 930)
            e.Graphics.DrawString(TextBox73.Text, TextBox73.Font, Brushes.Black, 690, 960)
            e.Graphics.DrawString(TextBox74.Text, TextBox74.Font, Brushes.Black, 690, 990)
            e.Graphics.DrawString(TextBox75.Text, TextBox75.Font, Brushes.Black, 690, 1020)
            e.Graphics.DrawString(TextBox76.Text, TextBox76.Font, Brushes.Black, 690, 1050)

            ' Ends the job after page two. Setting the counter to 1 here, as well as in
            ' BeginPrint, leaves it at 1 between jobs that finish normally.
            pageNumber = 1
            e.HasMorePages = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub


    ''' <summary>
    ''' Raised when the user confirms a file name, before the dialog closes. The file is opened only
    ''' to create it and to check that it can be written, and the path is kept for later use.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim myStream As System.IO.Stream
        Try
            ' savefile1 is assigned only after OpenFile returns. If OpenFile throws, the handler
            ' jumps to the Catch block and savefile1 keeps its previous value.
            myStream = SaveFileDialog1.OpenFile()
            savefile1 = SaveFileDialog1.FileName
            ' The stream is closed at once, so the new file is not left open or locked against
            ' later writes to the same path.
            If (myStream IsNot Nothing) Then
                myStream.Close()
            End If
        Catch Ex As Exception
            ' Any exception from opening the file ends up here. e.Cancel is never set, so the
            ' dialog still closes as confirmed after the message box, and RightAlign right-aligns
            ' the message text.
            MessageBox.Show("Warning, Warning, Danger, Danger!", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        End Try
    End Sub

End Class
