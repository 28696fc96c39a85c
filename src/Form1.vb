Imports System.IO

''' <summary>
''' Startup window. It picks an exported XML file and shows the decoded parameters in the shared
''' Form2 report.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' One report window is created with this form and reused for every file opened.
    ''' </summary>
    Dim form2 As New Form2
    ''' <summary>
    ''' Full path of the accepted file. It is set by FileOk and cleared after a report is shown.
    ''' </summary>
    Dim file1 As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Raised only when the user accepts a file, so a cancelled dialog leaves file1 unset.
    ''' Opening the stream proves the file can be opened for reading. It is closed at once, and the
    ''' text is read again by name in Button2_Click.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The Catch below handles every failure in this block, so no exception escapes into
        ' ShowDialog's caller. Button2_Click then decides what to do only from file1, which stays
        ' Nothing when the file could not be opened.
        Try
            ' Below code will open your selected file
            Dim MyStream As Stream
            ' OpenFile opens the selected file for reading. If the file is locked or cannot be
            ' reached, the exception goes to the Catch before file1 is assigned.
            MyStream = OpenFileDialog1.OpenFile()
            ' file1 is assigned only after OpenFile succeeds. A file that cannot be opened leaves
            ' it unset.
            file1 = OpenFileDialog1.FileName

            ' The stream is only a test that the file opens. Nothing is read from it, and the
            ' guard keeps Close from being called on Nothing.
            If MyStream IsNot Nothing Then
                ' Closing here releases the handle at once, so this dialog keeps no open file once
                ' it returns.
                MyStream.Close()
            End If

        Catch Ex As Exception
            ' Every exception from opening the file shows this same message, whatever its cause.
            ' e.Cancel is not set, so the dialog closes anyway.
            MessageBox.Show("File selected is already being used by another program. Please Close the file and try again", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                  MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a file, then reads every known parameter from its text by position and fills form2.
    ''' The parse runs only when file1 has been set by FileOk.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Title and starting folder are set again on every click, before ShowDialog, so they apply
        ' each time the dialog opens.
        OpenFileDialog1.Title = "Please Select a File"
        ' This folder is only where browsing begins. The path that is parsed always comes from
        ' FileOk through file1, never from this setting.
        OpenFileDialog1.InitialDirectory = "C:\temp"
        ' Cleared first, so that only a file accepted in this dialog is parsed.
        file1 = vbNullString
        ' The dialog result is not checked. Whether parsing runs depends only on file1, which
        ' FileOk sets when a file is accepted.
        OpenFileDialog1.ShowDialog()

        ' vbNullString is Nothing in Visual Basic. After a cancelled dialog, or a file that FileOk
        ' could not open, this test is false and the whole parse is skipped without any message.
        If file1 IsNot Nothing Then

            ' start first holds the IndexOf result, which is -1 when a tag is absent. It then
            ' holds the index where the value window begins. Every parameter block below reuses
            ' it.
            Dim start As Integer

            ' sb holds the fixed-length window cut from filetext for each parameter: 100
            ' characters up to parameter 502, and 50 from parameter 503 on. The value is then
            ' taken from the front of it.
            Dim sb As String
            ' result is scratch text reused by almost every display block. Option Strict is off,
            ' so numbers assigned to it become text and arithmetic on it converts the text back to
            ' a number. The scaling blocks rely on this.
            Dim result As String
            ' result2 is used only in the stroke calculation. It first holds a07's text, then the
            ' millimetre figure, and finally that figure formatted to two decimals.
            Dim result2 As String
            ' Brackets let the reserved word Type serve as a variable name. It first holds the
            ' model name decoded from a34. Later it holds one decoded character at a time while
            ' the serial and software texts are built.
            Dim [type] As String

            ' Each of these variables holds the raw text read after the Number tag whose number
            ' matches its suffix. It holds "-1" when that tag is missing or its value element is
            ' empty. The text is converted to a number only where a display block needs one.
            Dim a01 As String
            Dim a02 As String
            Dim a03 As String
            Dim a04 As String
            Dim a05 As String
            Dim a06 As String
            Dim a07 As String
            Dim a08 As String
            Dim a09 As String
            Dim a10 As String
            Dim a11 As String
            Dim a12 As String
            Dim a13 As String
            Dim a14 As String
            Dim a15 As String
            Dim a16 As String
            Dim a17 As String
            Dim a18 As String
            Dim a19 As String
            Dim a20 As String
            Dim a21 As String
            Dim a22 As String
            Dim a23 As String
            Dim a24 As String
            Dim a25 As String
            Dim a26 As String
            Dim a27 As String
            Dim a28 As String
            Dim a29 As String
            Dim a30 As String
            Dim a31 As String
            Dim a32 As String
            Dim a33 As String
            Dim a34 As String
            Dim a35 As String
            Dim a36 As String
            Dim a37 As String
            Dim a38 As String
            Dim a39 As String
            Dim a41 As String
            Dim a42 As String
            Dim a43 As String
            Dim a44 As String
            Dim a47 As String
            Dim a48 As String
            Dim a50 As String
            Dim a51 As String
            Dim a52 As String
            Dim a53 As String
            Dim a54 As String
            Dim a55 As String
            Dim a56 As String
            Dim a57 As String
            Dim a58 As String
            Dim a59 As String
            Dim a60 As String
            Dim a64 As String
            Dim a62 As String
            Dim a63 As String
            Dim a64_2 As String
            Dim a65 As String
            Dim a66 As String
            Dim a67 As String
            Dim a68 As String
            Dim a69 As String
            Dim a70 As String
            Dim a71 As String
            Dim a72 As String
            Dim a73 As String
            Dim a74 As String
            Dim a75 As String
            Dim a76 As String
            Dim a77 As String
            Dim a78 As String
            Dim a79 As String
            Dim a80 As String
            Dim a81 As String
            Dim a82 As String
            Dim a83 As String
            Dim a84 As String
            Dim a85 As String
            Dim a86 As String
            Dim a87 As String
            Dim a91 As String
            Dim a92 As String
            Dim a93 As String
            Dim a94 As String
            Dim a95 As String
            Dim a96 As String
            Dim a99 As String
            Dim a300 As String
            Dim a301 As String
            Dim a302 As String
            Dim a303 As String
            Dim a304 As String
            Dim a305 As String
            Dim a306 As String
            Dim a307 As String
            Dim a308 As String
            Dim a309 As String
            Dim a310 As String
            Dim a311 As String
            Dim a312 As String
            Dim a313 As String
            Dim a314 As String
            Dim a315 As String
            Dim a316 As String
            Dim a317 As String
            Dim a318 As String
            Dim a319 As String
            Dim a320 As String
            Dim a321 As String
            Dim a322 As String
            Dim a323 As String
            Dim a324 As String
            Dim a325 As String
            Dim a327 As String
            Dim a350 As String
            Dim a354 As String
            Dim a358 As String
            Dim a362 As String
            Dim a366 As String
            Dim a370 As String
            Dim a374 As String
            Dim a378 As String
            Dim a382 As String
            Dim a500 As String
            Dim a501 As String
            Dim a502 As String
            Dim a503 As String
            ' a1024 and a1025 are displayed only when bit 11 of a34 is set. Otherwise their boxes
            ' are emptied, whatever the file holds.
            Dim a1024 As String
            Dim a1025 As String
            Dim a1040 As Object

            ' The whole file is read into one string, and every parameter is located by searching
            ' this text.
            Dim filetext As String = My.Computer.FileSystem.ReadAllText(file1)

            ' Files shorter than ten characters get the error.
            If Len(filetext) < 10 Then
                ' The handler ends after this message. form2 is neither filled nor shown for this
                ' file, and any report already open keeps the previous file's values.
                MessageBox.Show("File selected is not a Dorrero GALDENIX xml file", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)

            Else
                ' If the root tag is absent, IndexOf gives -1 and start becomes 0. The Substring
                ' then reads the file's first ten characters. The length check above ensures those
                ' exist, so a non-matching file reaches the error message instead of throwing.
                start = filetext.IndexOf("<Dorrero_GALDENIX>")
                ' Adding 1 skips the opening '<', so the ten characters compared begin at the
                ' tag's name.
                start = start + 1
                ' When the tag is found, at least ten characters remain. The searched tag has
                ' seventeen characters after its '<', so this read never runs past the text.
                sb = filetext.Substring(start, 10)

                ' Ten characters are read, so they are compared with the first ten of the tag's name.
                If sb = "Dorrero_GA" Then

                    ' The reads below take each value 25 characters after its "</Number>". So
                    ' that any layout reads the same, what stands between that tag and the value
                    ' is first made 25 spaces, an empty value element reads as -1 like a missing
                    ' parameter, and the spaces added at the end keep every read window inside
                    ' the text.
                    filetext = System.Text.RegularExpressions.Regex.Replace(filetext, "</Number>\s*<[^>]*?(/>\s*|>)(?=<)", "</Number>" & Space(25) & "-1")
                    ' This must run after the empty-element replacement. Run first, on
                    ' "</Number><Value></Value>" it would leave 25 spaces and then "</Value>", and
                    ' the read would return an empty string instead of "-1". Run second, it turns
                    ' "</Number>", a line break, indentation and an opening tag into "</Number>"
                    ' plus 25 spaces, so a following "42</Value>" is read as 42.
                    filetext = System.Text.RegularExpressions.Regex.Replace(filetext, "</Number>\s*<[^>]*>", "</Number>" & Space(25))
                    filetext = filetext & Space(100)

                    ' Each parameter is found by the first occurrence of its exact Number tag.
                    ' Including "</Number>" in the search keeps "<Number>1" from matching inside
                    ' "<Number>10</Number>". Later duplicates of the same tag are ignored. When
                    ' the tag is absent, the variable is set to -1. Because the variables are
                    ' Strings, that becomes the text "-1", which the display code below treats as
                    ' Parameter Unavailable. A parameter whose real value is -1 therefore looks
                    ' the same as a missing one.
                    start = filetext.IndexOf("<Number>1</Number>")
                    ' a01 is the first of the four parts joined into TextBox38.
                    If start = -1 Then
                        a01 = start
                    Else
                        ' The value is read from a fixed position: 43 characters after the start
                        ' of "<Number>1</Number>", which is 25 characters after the closing
                        ' "</Number>". Each extra digit in the parameter number makes the tag one
                        ' character longer, so the offset is 44 for two digits, 45 for three and
                        ' 46 for four.
                        start = start + 43
                        ' The value and the "<" that ends it must both lie inside the 100
                        ' characters read here. If no "<" falls inside the window, IndexOf gives
                        ' -1 and the Substring on the next line but one throws.
                        sb = filetext.Substring(start, 100)
                        ' The value is the text up to the next "<".
                        a01 = sb.IndexOf("<")
                        ' No trimming follows. The value is the text exactly as found between the
                        ' value's start and the next '<', and the later "-1" tests compare this
                        ' text character for character.
                        a01 = sb.Substring(0, a01)
                    End If

                    ' a02 is the second part of the TextBox38 text. It is tested first of the
                    ' four, but any one of them missing gives the same message.
                    start = filetext.IndexOf("<Number>2</Number>")
                    If start = -1 Then
                        a02 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a02 = sb.IndexOf("<")
                        a02 = sb.Substring(0, a02)
                    End If

                    start = filetext.IndexOf("<Number>3</Number>")
                    If start = -1 Then
                        a03 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a03 = sb.IndexOf("<")
                        a03 = sb.Substring(0, a03)
                    End If

                    start = filetext.IndexOf("<Number>4</Number>")
                    If start = -1 Then
                        a04 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a04 = sb.IndexOf("<")
                        a04 = sb.Substring(0, a04)
                    End If

                    ' a05 and a06 stay as text here. They are converted to Integer only when
                    ' TextBox2 is built, where each is taken apart as four packed character codes.
                    start = filetext.IndexOf("<Number>5</Number>")
                    If start = -1 Then
                        a05 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a05 = sb.IndexOf("<")
                        a05 = sb.Substring(0, a05)
                    End If

                    ' a06 supplies the first two pairs of characters in TextBox2, with each pair
                    ' in swapped byte order.
                    start = filetext.IndexOf("<Number>6</Number>")
                    If start = -1 Then
                        a06 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a06 = sb.IndexOf("<")
                        a06 = sb.Substring(0, a06)
                    End If

                    ' a07 is subtracted from a08 in the stroke calculation and is never tested for
                    ' -1. A missing a07 therefore enters as -1 and adds 1 to the difference, for
                    ' example 5000 - (-1) = 5001.
                    start = filetext.IndexOf("<Number>7</Number>")
                    If start = -1 Then
                        a07 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a07 = sb.IndexOf("<")
                        a07 = sb.Substring(0, a07)
                    End If

                    ' a08 is the value a07 is subtracted from in the stroke calculation. A missing
                    ' a08 enters as -1, so with a07 = 200 the difference becomes -201 and the
                    ' stroke shows as negative.
                    start = filetext.IndexOf("<Number>8</Number>")
                    If start = -1 Then
                        a08 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a08 = sb.IndexOf("<")
                        a08 = sb.Substring(0, a08)
                    End If

                    ' The low three bits of a09 set TextBox8 to TextBox10. a09 is also the only
                    ' value whose -1 test guards those three boxes.
                    start = filetext.IndexOf("<Number>9</Number>")
                    If start = -1 Then
                        a09 = start
                    Else
                        start = start + 43
                        sb = filetext.Substring(start, 100)
                        a09 = sb.IndexOf("<")
                        a09 = sb.Substring(0, a09)
                    End If

                    ' Two-digit parameter numbers make the tag one character longer, so the offset
                    ' grows from 43 to 44.
                    start = filetext.IndexOf("<Number>10</Number>")
                    ' a10 becomes TextBox11 after division by 100 as a Decimal.
                    If start = -1 Then
                        a10 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a10 = sb.IndexOf("<")
                        a10 = sb.Substring(0, a10)
                    End If

                    start = filetext.IndexOf("<Number>11</Number>")
                    ' a11 is split into two 16-bit halves for TextBox58 and TextBox59, and it has
                    ' no -1 test. A missing a11 is -1, whose low and high halves are both 65535,
                    ' so both boxes then show 655.35%.
                    If start = -1 Then
                        a11 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a11 = sb.IndexOf("<")
                        a11 = sb.Substring(0, a11)
                    End If

                    start = filetext.IndexOf("<Number>12</Number>")
                    If start = -1 Then
                        a12 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a12 = sb.IndexOf("<")
                        a12 = sb.Substring(0, a12)
                    End If

                    start = filetext.IndexOf("<Number>13</Number>")
                    If start = -1 Then
                        a13 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a13 = sb.IndexOf("<")
                        a13 = sb.Substring(0, a13)
                    End If

                    start = filetext.IndexOf("<Number>14</Number>")
                    ' a14 to a17 fill TextBox53 to TextBox56 after division by 1000, with no -1
                    ' test.
                    If start = -1 Then
                        a14 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a14 = sb.IndexOf("<")
                        a14 = sb.Substring(0, a14)
                    End If

                    start = filetext.IndexOf("<Number>15</Number>")
                    If start = -1 Then
                        a15 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a15 = sb.IndexOf("<")
                        a15 = sb.Substring(0, a15)
                    End If

                    start = filetext.IndexOf("<Number>16</Number>")
                    If start = -1 Then
                        a16 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a16 = sb.IndexOf("<")
                        a16 = sb.Substring(0, a16)
                    End If

                    start = filetext.IndexOf("<Number>17</Number>")
                    If start = -1 Then
                        a17 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a17 = sb.IndexOf("<")
                        a17 = sb.Substring(0, a17)
                    End If

                    start = filetext.IndexOf("<Number>18</Number>")
                    If start = -1 Then
                        a18 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a18 = sb.IndexOf("<")
                        a18 = sb.Substring(0, a18)
                    End If

                    start = filetext.IndexOf("<Number>19</Number>")
                    If start = -1 Then
                        a19 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a19 = sb.IndexOf("<")
                        a19 = sb.Substring(0, a19)
                    End If

                    start = filetext.IndexOf("<Number>20</Number>")
                    If start = -1 Then
                        a20 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a20 = sb.IndexOf("<")
                        a20 = sb.Substring(0, a20)
                    End If

                    start = filetext.IndexOf("<Number>21</Number>")
                    If start = -1 Then
                        a21 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a21 = sb.IndexOf("<")
                        a21 = sb.Substring(0, a21)
                    End If

                    start = filetext.IndexOf("<Number>22</Number>")
                    If start = -1 Then
                        a22 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a22 = sb.IndexOf("<")
                        a22 = sb.Substring(0, a22)
                    End If

                    start = filetext.IndexOf("<Number>23</Number>")
                    If start = -1 Then
                        a23 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a23 = sb.IndexOf("<")
                        a23 = sb.Substring(0, a23)
                    End If

                    start = filetext.IndexOf("<Number>24</Number>")
                    If start = -1 Then
                        a24 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a24 = sb.IndexOf("<")
                        a24 = sb.Substring(0, a24)
                    End If

                    start = filetext.IndexOf("<Number>25</Number>")
                    If start = -1 Then
                        a25 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a25 = sb.IndexOf("<")
                        a25 = sb.Substring(0, a25)
                    End If

                    start = filetext.IndexOf("<Number>26</Number>")
                    If start = -1 Then
                        a26 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a26 = sb.IndexOf("<")
                        a26 = sb.Substring(0, a26)
                    End If

                    start = filetext.IndexOf("<Number>27</Number>")
                    If start = -1 Then
                        a27 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a27 = sb.IndexOf("<")
                        a27 = sb.Substring(0, a27)
                    End If

                    start = filetext.IndexOf("<Number>28</Number>")
                    If start = -1 Then
                        a28 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a28 = sb.IndexOf("<")
                        a28 = sb.Substring(0, a28)
                    End If

                    start = filetext.IndexOf("<Number>29</Number>")
                    If start = -1 Then
                        a29 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a29 = sb.IndexOf("<")
                        a29 = sb.Substring(0, a29)
                    End If

                    start = filetext.IndexOf("<Number>30</Number>")
                    ' Only the low 16 bits of a30 reach TextBox57. A missing a30 is -1, whose low
                    ' half is 65535, so it shows 327.675 sec(s) (65535 × 5 / 1000).
                    If start = -1 Then
                        a30 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a30 = sb.IndexOf("<")
                        a30 = sb.Substring(0, a30)
                    End If

                    start = filetext.IndexOf("<Number>31</Number>")
                    If start = -1 Then
                        a31 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a31 = sb.IndexOf("<")
                        a31 = sb.Substring(0, a31)
                    End If

                    start = filetext.IndexOf("<Number>32</Number>")
                    If start = -1 Then
                        a32 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a32 = sb.IndexOf("<")
                        a32 = sb.Substring(0, a32)
                    End If

                    start = filetext.IndexOf("<Number>33</Number>")
                    If start = -1 Then
                        a33 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a33 = sb.IndexOf("<")
                        a33 = sb.Substring(0, a33)
                    End If

                    start = filetext.IndexOf("<Number>34</Number>")
                    ' a34 is the packed word behind the model name, the Monitor, Seating and
                    ' Intermediate boxes, the fieldbus fields and, through TextBox3, the stroke
                    ' conversion. Bits 0 to 4 hold the model code and bits 8 to 11 hold the flags.
                    If start = -1 Then
                        a34 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a34 = sb.IndexOf("<")
                        a34 = sb.Substring(0, a34)
                    End If

                    start = filetext.IndexOf("<Number>35</Number>")
                    If start = -1 Then
                        a35 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a35 = sb.IndexOf("<")
                        a35 = sb.Substring(0, a35)
                    End If

                    start = filetext.IndexOf("<Number>36</Number>")
                    If start = -1 Then
                        a36 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a36 = sb.IndexOf("<")
                        a36 = sb.Substring(0, a36)
                    End If

                    start = filetext.IndexOf("<Number>37</Number>")
                    If start = -1 Then
                        a37 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a37 = sb.IndexOf("<")
                        a37 = sb.Substring(0, a37)
                    End If

                    start = filetext.IndexOf("<Number>38</Number>")
                    ' a38, a39 and a41 fill TextBox12, TextBox13 and TextBox14 after division by
                    ' 10.
                    If start = -1 Then
                        a38 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a38 = sb.IndexOf("<")
                        a38 = sb.Substring(0, a38)
                    End If

                    start = filetext.IndexOf("<Number>39</Number>")
                    If start = -1 Then
                        a39 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a39 = sb.IndexOf("<")
                        a39 = sb.Substring(0, a39)
                    End If

                    start = filetext.IndexOf("<Number>41</Number>")
                    If start = -1 Then
                        a41 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a41 = sb.IndexOf("<")
                        a41 = sb.Substring(0, a41)
                    End If

                    start = filetext.IndexOf("<Number>42</Number>")
                    If start = -1 Then
                        a42 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a42 = sb.IndexOf("<")
                        a42 = sb.Substring(0, a42)
                    End If

                    start = filetext.IndexOf("<Number>43</Number>")
                    If start = -1 Then
                        a43 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a43 = sb.IndexOf("<")
                        a43 = sb.Substring(0, a43)
                    End If

                    start = filetext.IndexOf("<Number>44</Number>")
                    If start = -1 Then
                        a44 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a44 = sb.IndexOf("<")
                        a44 = sb.Substring(0, a44)
                    End If

                    start = filetext.IndexOf("<Number>47</Number>")
                    If start = -1 Then
                        a47 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a47 = sb.IndexOf("<")
                        a47 = sb.Substring(0, a47)
                    End If

                    start = filetext.IndexOf("<Number>48</Number>")
                    If start = -1 Then
                        a48 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a48 = sb.IndexOf("<")
                        a48 = sb.Substring(0, a48)
                    End If

                    start = filetext.IndexOf("<Number>50</Number>")
                    ' a50 to a57 are the eight packed parts of the 32-character serial text. a50
                    ' gives its first four characters, and only a50 is tested for -1 before
                    ' decoding.
                    If start = -1 Then
                        a50 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a50 = sb.IndexOf("<")
                        a50 = sb.Substring(0, a50)
                    End If

                    start = filetext.IndexOf("<Number>51</Number>")
                    If start = -1 Then
                        a51 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a51 = sb.IndexOf("<")
                        a51 = sb.Substring(0, a51)
                    End If

                    start = filetext.IndexOf("<Number>52</Number>")
                    If start = -1 Then
                        a52 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a52 = sb.IndexOf("<")
                        a52 = sb.Substring(0, a52)
                    End If

                    start = filetext.IndexOf("<Number>53</Number>")
                    If start = -1 Then
                        a53 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a53 = sb.IndexOf("<")
                        a53 = sb.Substring(0, a53)
                    End If

                    start = filetext.IndexOf("<Number>54</Number>")
                    If start = -1 Then
                        a54 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a54 = sb.IndexOf("<")
                        a54 = sb.Substring(0, a54)
                    End If

                    start = filetext.IndexOf("<Number>55</Number>")
                    If start = -1 Then
                        a55 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a55 = sb.IndexOf("<")
                        a55 = sb.Substring(0, a55)
                    End If

                    start = filetext.IndexOf("<Number>56</Number>")
                    If start = -1 Then
                        a56 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a56 = sb.IndexOf("<")
                        a56 = sb.Substring(0, a56)
                    End If

                    start = filetext.IndexOf("<Number>57</Number>")
                    ' a57 gives the last four characters of the serial text.
                    If start = -1 Then
                        a57 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a57 = sb.IndexOf("<")
                        a57 = sb.Substring(0, a57)
                    End If

                    start = filetext.IndexOf("<Number>58</Number>")
                    ' a58 fills TextBox65. Zero shows as Disabled. A missing value (-1) is not
                    ' zero, so it is divided like any other and shows -0.01%.
                    If start = -1 Then
                        a58 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a58 = sb.IndexOf("<")
                        a58 = sb.Substring(0, a58)
                    End If

                    start = filetext.IndexOf("<Number>59</Number>")
                    ' a59 fills TextBox66 after division by 10. A missing value shows -0.1%.
                    If start = -1 Then
                        a59 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a59 = sb.IndexOf("<")
                        a59 = sb.Substring(0, a59)
                    End If

                    start = filetext.IndexOf("<Number>60</Number>")
                    ' a60 is copied into TextBox63 with " K" appended. A missing value shows "-1
                    ' K".
                    If start = -1 Then
                        a60 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a60 = sb.IndexOf("<")
                        a60 = sb.Substring(0, a60)
                    End If

                    start = filetext.IndexOf("<Number>64</Number>")
                    If start = -1 Then
                        a64 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a64 = sb.IndexOf("<")
                        a64 = sb.Substring(0, a64)
                    End If

                    start = filetext.IndexOf("<Number>62</Number>")
                    If start = -1 Then
                        a62 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a62 = sb.IndexOf("<")
                        a62 = sb.Substring(0, a62)
                    End If

                    start = filetext.IndexOf("<Number>63</Number>")
                    If start = -1 Then
                        a63 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a63 = sb.IndexOf("<")
                        a63 = sb.Substring(0, a63)
                    End If

                    start = filetext.IndexOf("<Number>64</Number>")
                    If start = -1 Then
                        a64_2 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a64_2 = sb.IndexOf("<")
                        a64_2 = sb.Substring(0, a64_2)
                    End If

                    start = filetext.IndexOf("<Number>65</Number>")
                    If start = -1 Then
                        a65 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a65 = sb.IndexOf("<")
                        a65 = sb.Substring(0, a65)
                    End If

                    start = filetext.IndexOf("<Number>66</Number>")
                    If start = -1 Then
                        a66 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a66 = sb.IndexOf("<")
                        a66 = sb.Substring(0, a66)
                    End If

                    start = filetext.IndexOf("<Number>67</Number>")
                    If start = -1 Then
                        a67 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a67 = sb.IndexOf("<")
                        a67 = sb.Substring(0, a67)
                    End If

                    start = filetext.IndexOf("<Number>68</Number>")
                    If start = -1 Then
                        a68 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a68 = sb.IndexOf("<")
                        a68 = sb.Substring(0, a68)
                    End If

                    start = filetext.IndexOf("<Number>69</Number>")
                    If start = -1 Then
                        a69 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a69 = sb.IndexOf("<")
                        a69 = sb.Substring(0, a69)
                    End If

                    start = filetext.IndexOf("<Number>70</Number>")
                    If start = -1 Then
                        a70 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a70 = sb.IndexOf("<")
                        a70 = sb.Substring(0, a70)
                    End If

                    start = filetext.IndexOf("<Number>71</Number>")
                    If start = -1 Then
                        a71 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a71 = sb.IndexOf("<")
                        a71 = sb.Substring(0, a71)
                    End If

                    start = filetext.IndexOf("<Number>72</Number>")
                    If start = -1 Then
                        a72 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a72 = sb.IndexOf("<")
                        a72 = sb.Substring(0, a72)
                    End If

                    start = filetext.IndexOf("<Number>73</Number>")
                    If start = -1 Then
                        a73 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a73 = sb.IndexOf("<")
                        a73 = sb.Substring(0, a73)
                    End If

                    start = filetext.IndexOf("<Number>74</Number>")
                    If start = -1 Then
                        a74 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a74 = sb.IndexOf("<")
                        a74 = sb.Substring(0, a74)
                    End If

                    start = filetext.IndexOf("<Number>75</Number>")
                    If start = -1 Then
                        a75 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a75 = sb.IndexOf("<")
                        a75 = sb.Substring(0, a75)
                    End If

                    start = filetext.IndexOf("<Number>76</Number>")
                    ' a76 fills TextBox62 after division by 100. A missing value shows -0.01%.
                    If start = -1 Then
                        a76 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a76 = sb.IndexOf("<")
                        a76 = sb.Substring(0, a76)
                    End If

                    start = filetext.IndexOf("<Number>77</Number>")
                    ' a77 fills TextBox64 unchanged apart from a percent sign. A missing value
                    ' shows "-1%".
                    If start = -1 Then
                        a77 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a77 = sb.IndexOf("<")
                        a77 = sb.Substring(0, a77)
                    End If

                    start = filetext.IndexOf("<Number>78</Number>")
                    If start = -1 Then
                        a78 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a78 = sb.IndexOf("<")
                        a78 = sb.Substring(0, a78)
                    End If

                    start = filetext.IndexOf("<Number>79</Number>")
                    ' a79 chooses the wording of TextBox16. Code 10 also reads a99 and shows it as
                    ' a percentage.
                    If start = -1 Then
                        a79 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a79 = sb.IndexOf("<")
                        a79 = sb.Substring(0, a79)
                    End If

                    start = filetext.IndexOf("<Number>80</Number>")
                    If start = -1 Then
                        a80 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a80 = sb.IndexOf("<")
                        a80 = sb.Substring(0, a80)
                    End If

                    start = filetext.IndexOf("<Number>81</Number>")
                    If start = -1 Then
                        a81 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a81 = sb.IndexOf("<")
                        a81 = sb.Substring(0, a81)
                    End If

                    start = filetext.IndexOf("<Number>82</Number>")
                    If start = -1 Then
                        a82 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a82 = sb.IndexOf("<")
                        a82 = sb.Substring(0, a82)
                    End If

                    start = filetext.IndexOf("<Number>83</Number>")
                    If start = -1 Then
                        a83 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a83 = sb.IndexOf("<")
                        a83 = sb.Substring(0, a83)
                    End If

                    start = filetext.IndexOf("<Number>84</Number>")
                    If start = -1 Then
                        a84 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a84 = sb.IndexOf("<")
                        a84 = sb.Substring(0, a84)
                    End If

                    start = filetext.IndexOf("<Number>85</Number>")
                    If start = -1 Then
                        a85 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a85 = sb.IndexOf("<")
                        a85 = sb.Substring(0, a85)
                    End If

                    start = filetext.IndexOf("<Number>86</Number>")
                    If start = -1 Then
                        a86 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a86 = sb.IndexOf("<")
                        a86 = sb.Substring(0, a86)
                    End If

                    start = filetext.IndexOf("<Number>87</Number>")
                    If start = -1 Then
                        a87 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a87 = sb.IndexOf("<")
                        a87 = sb.Substring(0, a87)
                    End If

                    start = filetext.IndexOf("<Number>91</Number>")
                    ' a91 fills TextBox17 in seconds, divided by 1000 with its fraction kept.
                    If start = -1 Then
                        a91 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a91 = sb.IndexOf("<")
                        a91 = sb.Substring(0, a91)
                    End If

                    start = filetext.IndexOf("<Number>92</Number>")
                    ' a92 selects the action text in TextBox18. Only for code 3 is a93 shown in
                    ' TextBox19.
                    If start = -1 Then
                        a92 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a92 = sb.IndexOf("<")
                        a92 = sb.Substring(0, a92)
                    End If

                    start = filetext.IndexOf("<Number>93</Number>")
                    ' a93 is read only when a92 is code 3. It has no -1 test of its own.
                    If start = -1 Then
                        a93 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a93 = sb.IndexOf("<")
                        a93 = sb.Substring(0, a93)
                    End If

                    start = filetext.IndexOf("<Number>94</Number>")
                    ' a94 fills TextBox20 in whole seconds.
                    If start = -1 Then
                        a94 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a94 = sb.IndexOf("<")
                        a94 = sb.Substring(0, a94)
                    End If

                    start = filetext.IndexOf("<Number>95</Number>")
                    ' a95 and a96 work like a92 and a93, but for TextBox21 and TextBox22.
                    If start = -1 Then
                        a95 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a95 = sb.IndexOf("<")
                        a95 = sb.Substring(0, a95)
                    End If

                    start = filetext.IndexOf("<Number>96</Number>")
                    If start = -1 Then
                        a96 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a96 = sb.IndexOf("<")
                        a96 = sb.Substring(0, a96)
                    End If

                    start = filetext.IndexOf("<Number>99</Number>")
                    ' a99 is displayed only inside the a79 code 10 branch, divided by 10 and
                    ' rounded to a whole percent.
                    If start = -1 Then
                        a99 = start
                    Else
                        start = start + 44
                        sb = filetext.Substring(start, 100)
                        a99 = sb.IndexOf("<")
                        a99 = sb.Substring(0, a99)
                    End If

                    ' a300 selects one of three mode names for TextBox7. A missing value falls
                    ' through to Parameter Unavailable.
                    start = filetext.IndexOf("<Number>300</Number>")
                    If start = -1 Then
                        a300 = start
                    Else
                        ' Three-digit parameter numbers make the tag one character longer again,
                        ' giving offset 45.
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a300 = sb.IndexOf("<")
                        a300 = sb.Substring(0, a300)
                    End If

                    ' a301 to a321 are each divided by 100 and shown as percentages in TextBox40
                    ' to TextBox76, with no -1 test.
                    start = filetext.IndexOf("<Number>301</Number>")
                    If start = -1 Then
                        a301 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a301 = sb.IndexOf("<")
                        a301 = sb.Substring(0, a301)
                    End If

                    start = filetext.IndexOf("<Number>302</Number>")
                    If start = -1 Then
                        a302 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a302 = sb.IndexOf("<")
                        a302 = sb.Substring(0, a302)
                    End If

                    start = filetext.IndexOf("<Number>303</Number>")
                    If start = -1 Then
                        a303 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a303 = sb.IndexOf("<")
                        a303 = sb.Substring(0, a303)
                    End If

                    start = filetext.IndexOf("<Number>304</Number>")
                    If start = -1 Then
                        a304 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a304 = sb.IndexOf("<")
                        a304 = sb.Substring(0, a304)
                    End If

                    start = filetext.IndexOf("<Number>305</Number>")
                    If start = -1 Then
                        a305 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a305 = sb.IndexOf("<")
                        a305 = sb.Substring(0, a305)
                    End If

                    start = filetext.IndexOf("<Number>306</Number>")
                    If start = -1 Then
                        a306 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a306 = sb.IndexOf("<")
                        a306 = sb.Substring(0, a306)
                    End If

                    start = filetext.IndexOf("<Number>307</Number>")
                    If start = -1 Then
                        a307 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a307 = sb.IndexOf("<")
                        a307 = sb.Substring(0, a307)
                    End If

                    start = filetext.IndexOf("<Number>308</Number>")
                    If start = -1 Then
                        a308 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a308 = sb.IndexOf("<")
                        a308 = sb.Substring(0, a308)
                    End If

                    start = filetext.IndexOf("<Number>309</Number>")
                    If start = -1 Then
                        a309 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a309 = sb.IndexOf("<")
                        a309 = sb.Substring(0, a309)
                    End If

                    start = filetext.IndexOf("<Number>310</Number>")
                    If start = -1 Then
                        a310 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a310 = sb.IndexOf("<")
                        a310 = sb.Substring(0, a310)
                    End If

                    start = filetext.IndexOf("<Number>311</Number>")
                    If start = -1 Then
                        a311 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a311 = sb.IndexOf("<")
                        a311 = sb.Substring(0, a311)
                    End If

                    start = filetext.IndexOf("<Number>312</Number>")
                    If start = -1 Then
                        a312 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a312 = sb.IndexOf("<")
                        a312 = sb.Substring(0, a312)
                    End If

                    start = filetext.IndexOf("<Number>313</Number>")
                    If start = -1 Then
                        a313 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a313 = sb.IndexOf("<")
                        a313 = sb.Substring(0, a313)
                    End If

                    start = filetext.IndexOf("<Number>314</Number>")
                    If start = -1 Then
                        a314 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a314 = sb.IndexOf("<")
                        a314 = sb.Substring(0, a314)
                    End If

                    start = filetext.IndexOf("<Number>315</Number>")
                    If start = -1 Then
                        a315 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a315 = sb.IndexOf("<")
                        a315 = sb.Substring(0, a315)
                    End If

                    start = filetext.IndexOf("<Number>316</Number>")
                    If start = -1 Then
                        a316 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a316 = sb.IndexOf("<")
                        a316 = sb.Substring(0, a316)
                    End If

                    start = filetext.IndexOf("<Number>317</Number>")
                    If start = -1 Then
                        a317 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a317 = sb.IndexOf("<")
                        a317 = sb.Substring(0, a317)
                    End If

                    start = filetext.IndexOf("<Number>318</Number>")
                    If start = -1 Then
                        a318 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a318 = sb.IndexOf("<")
                        a318 = sb.Substring(0, a318)
                    End If

                    start = filetext.IndexOf("<Number>319</Number>")
                    If start = -1 Then
                        a319 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a319 = sb.IndexOf("<")
                        a319 = sb.Substring(0, a319)
                    End If

                    start = filetext.IndexOf("<Number>320</Number>")
                    If start = -1 Then
                        a320 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a320 = sb.IndexOf("<")
                        a320 = sb.Substring(0, a320)
                    End If

                    start = filetext.IndexOf("<Number>321</Number>")
                    If start = -1 Then
                        a321 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a321 = sb.IndexOf("<")
                        a321 = sb.Substring(0, a321)
                    End If

                    ' a322 fills TextBox23 as Disabled, Enabled or Error.
                    start = filetext.IndexOf("<Number>322</Number>")
                    If start = -1 Then
                        a322 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a322 = sb.IndexOf("<")
                        a322 = sb.Substring(0, a322)
                    End If

                    ' a323 fills TextBox24 in whole seconds.
                    start = filetext.IndexOf("<Number>323</Number>")
                    If start = -1 Then
                        a323 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a323 = sb.IndexOf("<")
                        a323 = sb.Substring(0, a323)
                    End If

                    ' a324 fills TextBox25 as a whole percent.
                    start = filetext.IndexOf("<Number>324</Number>")
                    If start = -1 Then
                        a324 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a324 = sb.IndexOf("<")
                        a324 = sb.Substring(0, a324)
                    End If

                    ' a325 fills TextBox26 and is never tested for -1.
                    start = filetext.IndexOf("<Number>325</Number>")
                    If start = -1 Then
                        a325 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a325 = sb.IndexOf("<")
                        a325 = sb.Substring(0, a325)
                    End If

                    ' a327 fills TextBox60. A missing value matches neither named code.
                    start = filetext.IndexOf("<Number>327</Number>")
                    If start = -1 Then
                        a327 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a327 = sb.IndexOf("<")
                        a327 = sb.Substring(0, a327)
                    End If

                    ' a350, a354, a358, a362, a366 and a370 are copied unchanged into TextBox27 to
                    ' TextBox32.
                    start = filetext.IndexOf("<Number>350</Number>")
                    If start = -1 Then
                        a350 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a350 = sb.IndexOf("<")
                        a350 = sb.Substring(0, a350)
                    End If

                    start = filetext.IndexOf("<Number>354</Number>")
                    If start = -1 Then
                        a354 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a354 = sb.IndexOf("<")
                        a354 = sb.Substring(0, a354)
                    End If

                    start = filetext.IndexOf("<Number>358</Number>")
                    If start = -1 Then
                        a358 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a358 = sb.IndexOf("<")
                        a358 = sb.Substring(0, a358)
                    End If

                    start = filetext.IndexOf("<Number>362</Number>")
                    If start = -1 Then
                        a362 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a362 = sb.IndexOf("<")
                        a362 = sb.Substring(0, a362)
                    End If

                    start = filetext.IndexOf("<Number>366</Number>")
                    If start = -1 Then
                        a366 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a366 = sb.IndexOf("<")
                        a366 = sb.Substring(0, a366)
                    End If

                    start = filetext.IndexOf("<Number>370</Number>")
                    If start = -1 Then
                        a370 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a370 = sb.IndexOf("<")
                        a370 = sb.Substring(0, a370)
                    End If

                    ' a374 is shown in TextBox33 only when bit 10 or bit 11 of a34 is set.
                    start = filetext.IndexOf("<Number>374</Number>")
                    If start = -1 Then
                        a374 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a374 = sb.IndexOf("<")
                        a374 = sb.Substring(0, a374)
                    End If

                    ' a378 is shown in TextBox34 only when bit 11 of a34 is set.
                    start = filetext.IndexOf("<Number>378</Number>")
                    If start = -1 Then
                        a378 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a378 = sb.IndexOf("<")
                        a378 = sb.Substring(0, a378)
                    End If

                    start = filetext.IndexOf("<Number>382</Number>")
                    If start = -1 Then
                        a382 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a382 = sb.IndexOf("<")
                        a382 = sb.Substring(0, a382)
                    End If

                    start = filetext.IndexOf("<Number>500</Number>")
                    If start = -1 Then
                        a500 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a500 = sb.IndexOf("<")
                        a500 = sb.Substring(0, a500)
                    End If

                    ' a501 is decoded into four characters with a "v" in front, for TextBox80.
                    start = filetext.IndexOf("<Number>501</Number>")
                    If start = -1 Then
                        a501 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a501 = sb.IndexOf("<")
                        a501 = sb.Substring(0, a501)
                    End If

                    start = filetext.IndexOf("<Number>502</Number>")
                    If start = -1 Then
                        a502 = start
                    Else
                        start = start + 45
                        sb = filetext.Substring(start, 100)
                        a502 = sb.IndexOf("<")
                        a502 = sb.Substring(0, a502)
                    End If

                    start = filetext.IndexOf("<Number>503</Number>")
                    If start = -1 Then
                        a503 = start
                    Else
                        start = start + 45
                        ' From parameter 503 on, only 50 characters are read. The value must end
                        ' inside them.
                        sb = filetext.Substring(start, 50)
                        a503 = sb.IndexOf("<")
                        a503 = sb.Substring(0, a503)
                    End If

                    ' a1024 is shown in TextBox36 only when bit 11 of a34 is set.
                    start = filetext.IndexOf("<Number>1024</Number>")
                    If start = -1 Then
                        a1024 = start
                    Else
                        ' Four-digit parameter numbers give offset 46.
                        start = start + 46
                        sb = filetext.Substring(start, 50)
                        a1024 = sb.IndexOf("<")
                        a1024 = sb.Substring(0, a1024)
                    End If

                    ' a1025 selects the fieldbus name in TextBox37, under the same bit 11
                    ' condition.
                    start = filetext.IndexOf("<Number>1025</Number>")
                    If start = -1 Then
                        a1025 = start
                    Else
                        start = start + 46
                        sb = filetext.Substring(start, 50)
                        a1025 = sb.IndexOf("<")
                        a1025 = sb.Substring(0, a1025)
                    End If

                    start = filetext.IndexOf("<Number>1040</Number>")
                    If start = -1 Then
                        ' a1040 is an Object. When the parameter is missing it holds the Integer
                        ' -1, otherwise the value String. The comparisons near the end convert
                        ' either form, so -1 falls to Parameter Unavailable.
                        a1040 = start
                    Else
                        start = start + 46
                        sb = filetext.Substring(start, 50)
                        a1040 = sb.IndexOf("<")
                        a1040 = sb.Substring(0, a1040)
                    End If

                    ' Each test is an exact text match with "-1". The chain stops at the first
                    ' missing part, in the order a02, a01, a03, a04. All four branches write the
                    ' same message, so that order only decides which test fires.
                    If a02 = "-1" Then
                        form2.TextBox38.Text = "Parameter Unavailable"
                    ElseIf a01 = "-1" Then
                        form2.TextBox38.Text = "Parameter Unavailable"
                    ElseIf a03 = "-1" Then
                        form2.TextBox38.Text = "Parameter Unavailable"
                    ElseIf a04 = "-1" Then
                        form2.TextBox38.Text = "Parameter Unavailable"
                    Else
                        ' All four variables are Strings, so + joins their texts instead of adding
                        ' them. For example, "12", "0", "7" and "45" give "120745".
                        result = a01 + a02 + a03 + a04
                        form2.TextBox38.Text = result
                    End If

                    ' If either packed value is missing, TextBox2 shows the message. Neither value
                    ' is converted to a number before this test.
                    If a05 = "-1" Then
                        form2.TextBox2.Text = "Parameter Unavailable"
                    ElseIf a06 = "-1" Then
                        form2.TextBox2.Text = "Parameter Unavailable"
                    Else
                        ' Each value must fit a signed 32-bit Integer. A value above 2147483647 in
                        ' the file fails the conversion with an OverflowException. Negative values
                        ' still decode, because And 255 masks off the sign bits left by the
                        ' arithmetic shift.
                        Dim number1 As Integer
                        ' rev_string collects the ten displayed characters: eight decoded bytes
                        ' and two separating spaces.
                        Dim rev_string As String
                        ' r and s take bytes 0 and 1 of a06, and t and q take bytes 2 and 3. The
                        ' display order is set where rev_string is built, not by these letters.
                        Dim s, r, t, q As String
                        ' b0 to b3 take bytes 0 to 3 of a05, b0 being the lowest byte.
                        Dim b0, b1, b2, b3 As String

                        ' a05 and a06 each hold four character codes packed into one 32-bit
                        ' number, one per byte. a05 is shown most significant byte first. a06 is
                        ' shown as byte 1 then byte 0, a space, then byte 3 then byte 2. Example:
                        ' a06 = 1162233672 (bytes 45 46 47 48 hex) and a05 = 1094861636 (bytes 41
                        ' 42 43 44 hex) give "GH EF ABCD".
                        number1 = a05
                        ' number1 is reloaded from a05 before each extraction, because each shift
                        ' changes it. And 255 keeps only the lowest byte.
                        number1 = number1 And 255
                        ' Chr maps codes 128 to 255 through the current Windows code page, so
                        ' those bytes can display differently on machines with different regional
                        ' settings. A zero byte becomes a Chr(0) character in the text.
                        b0 = Chr(number1)

                        number1 = a05
                        ' Shifting by 8 brings byte 1 down to the lowest position. The shifts by
                        ' 16 and 24 do the same for bytes 2 and 3.
                        number1 = number1 >> 8
                        number1 = number1 And 255
                        b1 = Chr(number1)

                        number1 = a05
                        number1 = number1 >> 16
                        number1 = number1 And 255
                        b2 = Chr(number1)

                        number1 = a05
                        number1 = number1 >> 24
                        number1 = number1 And 255
                        ' For a negative a05, the arithmetic shift fills the top with sign bits,
                        ' and And 255 removes them. For example, -1 yields 255 for every byte.
                        b3 = Chr(number1)

                        ' a06 is taken apart the same way into r, s, t and q, each time starting
                        ' again from the text.
                        number1 = a06
                        number1 = number1 And 255
                        r = Chr(number1)

                        number1 = a06
                        number1 = number1 >> 8
                        number1 = number1 And 255
                        s = Chr(number1)

                        number1 = a06
                        number1 = number1 >> 16
                        number1 = number1 And 255
                        t = Chr(number1)

                        number1 = a06
                        number1 = number1 >> 24
                        number1 = number1 And 255
                        q = Chr(number1)

                        rev_string = s & r & " " & q & t & " " & b3 & b2 & b1 & b0

                        form2.TextBox2.Text = rev_string

                    End If

                    ' The same -1 test is repeated for each of the four boxes decoded from a34, so
                    ' each box writes its own message.
                    If a34 = "-1" Then
                        form2.TextBox3.Text = "Parameter Unavailable"
                    Else
                        Dim number1 As Integer

                        ' Only the low five bits of a34 carry the model code (0 to 31). The higher
                        ' bits are flags that are read separately below.
                        number1 = a34
                        ' Example: a34 = 38 (26 hex) keeps 6 here, a rotary code, and bit 5 is
                        ' discarded.
                        number1 = number1 And 31

                        ' These model strings are read back from TextBox3 for the stroke
                        ' calculation near the end. Codes 2, 3, 4 and 9 are linear models and 6
                        ' and 7 are rotary. Any other code is shown as "unknown".
                        If number1 = 2 Then

                            [type] = "CVL 500"

                        ElseIf number1 = 3 Then

                            [type] = "CVL 1500"

                        ElseIf number1 = 4 Then

                            [type] = "CVL 5000"

                        ElseIf number1 = 6 Then

                            [type] = "CVQ 1200"

                        ElseIf number1 = 7 Then

                            [type] = "CVQ 2400"

                        ElseIf number1 = 9 Then

                            [type] = "CVL 1000"

                        Else
                            ' Codes 0, 1, 5, 8 and 10 to 31 end here. "unknown" matches no model
                            ' name in the stroke calculation, so the stroke then shows Parameter
                            ' Unavailable.
                            [type] = "unknown"

                        End If

                        form2.TextBox3.Text = [type]

                    End If

                    If a34 = "-1" Then
                        form2.TextBox4.Text = "Parameter Unavailable"
                    Else
                        Dim number1 As Integer
                        Dim isMonitor As String
                        ' Each flag block converts a34 from its text again instead of sharing one
                        ' converted number.
                        number1 = a34

                        ' Bit 8 of a34 decides Monitor. Example: a34 = 3331 (0D03 hex) has model
                        ' code 3, bit 8 set, bit 9 clear, and bits 10 and 11 set, so it shows CVL
                        ' 1500, Monitor Yes, Seating No and Intermediate Yes.
                        number1 = number1 >> 8
                        ' Example: a34 = 256 gives 1 here, so Monitor is Yes, while its model code
                        ' 0 shows as unknown.
                        number1 = number1 And 1

                        If number1 = 1 Then
                            isMonitor = "Yes"
                        Else
                            isMonitor = "No"
                        End If

                        form2.TextBox4.Text = isMonitor
                    End If

                    If a34 = "-1" Then
                        form2.TextBox5.Text = "Parameter Unavailable"
                    Else
                        Dim number1 As Integer
                        Dim isSeating As String
                        number1 = a34

                        ' Bit 9 of a34 decides Seating.
                        number1 = number1 >> 9
                        ' Example: a34 = 514 (202 hex) gives 1 here, so Seating is Yes, with model
                        ' code 2.
                        number1 = number1 And 1

                        If number1 = 1 Then
                            isSeating = "Yes"
                        Else
                            isSeating = "No"
                        End If

                        form2.TextBox5.Text = isSeating
                    End If

                    If a34 = "-1" Then
                        form2.TextBox6.Text = "Parameter Unavailable"
                    Else
                        Dim number1 As Integer
                        Dim isIntermediate As String
                        number1 = a34

                        ' Intermediate is Yes if either bit 10 or bit 11 of a34 is set. Bit 11 is
                        ' checked only when bit 10 is clear.
                        number1 = number1 >> 10
                        ' Example: a34 = 1024 gives 1 here, so the answer is Yes without bit 11
                        ' being tested.
                        number1 = number1 And 1

                        If number1 = 1 Then
                            isIntermediate = "Yes"
                        Else
                            isIntermediate = "No"
                        End If

                        ' Example: a34 = 2054 (806 hex) has bit 10 clear and bit 11 set, so this
                        ' second test turns No into Yes.
                        If (isIntermediate = "No") Then

                            number1 = a34
                            number1 = number1 >> 11
                            number1 = number1 And 1

                            If number1 = 1 Then
                                isIntermediate = "Yes"
                            Else
                                isIntermediate = "No"
                            End If

                        End If
                        form2.TextBox6.Text = isIntermediate

                    End If

                    ' Only a09 is tested for -1 here. When it is missing, all three boxes get the
                    ' message, whatever the model code.
                    If a09 = "-1" Then
                        form2.TextBox8.Text = "Parameter Unavailable"
                        form2.TextBox9.Text = "Parameter Unavailable"
                        form2.TextBox10.Text = "Parameter Unavailable"
                    Else
                        Dim number1 As Integer
                        ' The model code comes from a34, but only a09 is checked for -1 above. If
                        ' a34 is missing, its "-1" converts to -1, and -1 And 31 = 31, so all
                        ' three boxes show Unknown Actuator.
                        number1 = a34
                        number1 = number1 And 31

                        ' a09 uses the same bit layout for every model. Bit 0 is direction (1 =
                        ' retract or anti-clockwise), bit 1 is the open limit, and bit 2 is the
                        ' close limit (1 = thrust or torque, 0 = position). Linear codes 2, 3, 4
                        ' and 9 get thrust wording.
                        If number1 = 2 Then

                            number1 = a09
                            ' Example for this branch: a09 = 5 (binary 101) gives Retract to
                            ' Close, Open on Position Limit and Close on Thrust Limit.
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Retract to Close"
                            Else
                                form2.TextBox8.Text = "Extend to Close"
                            End If

                            number1 = a09
                            ' Shifting by 1 and masking with 1 reads bit 1 alone. The same two
                            ' steps with a shift of 2 read bit 2.
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Thrust Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Thrust Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If

                        ElseIf number1 = 3 Then

                            ' Code 3 gives exactly the same wording as code 2. Each model code has
                            ' its own copy of the three tests, so a wording change has to be made
                            ' in every copy.
                            number1 = a09
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Retract to Close"
                            Else
                                form2.TextBox8.Text = "Extend to Close"
                            End If

                            number1 = a09
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Thrust Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Thrust Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If

                        ElseIf number1 = 9 Then

                            ' Code 9 repeats the same thrust wording as codes 2 and 3.
                            number1 = a09
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Retract to Close"
                            Else
                                form2.TextBox8.Text = "Extend to Close"
                            End If

                            number1 = a09
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Thrust Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Thrust Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If
                        ElseIf number1 = 6 Then

                            ' Rotary codes 6 and 7 read the same bits as the linear branches, but
                            ' use clockwise and torque wording.
                            number1 = a09
                            ' Example for this branch: a09 = 2 (binary 010) gives Clockwise to
                            ' Close, Open on Torque Limit and Close on Position Limit.
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Anti-ClcokWise to Close"
                            Else
                                form2.TextBox8.Text = "Clockwise to Close"
                            End If

                            number1 = a09
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Torque Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Torque Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If
                        ElseIf number1 = 7 Then

                            ' Code 7 repeats the code 6 wording exactly.
                            number1 = a09
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Anti-ClcokWise to Close"
                            Else
                                form2.TextBox8.Text = "Clockwise to Close"
                            End If

                            number1 = a09
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Torque Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Torque Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If
                        ElseIf number1 = 4 Then

                            ' Code 4 is tested after the rotary codes. The codes exclude each
                            ' other, so the order of the branches does not change any result.
                            number1 = a09
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox8.Text = "Retract to Close"
                            Else
                                form2.TextBox8.Text = "Extend to Close"
                            End If

                            number1 = a09
                            number1 = number1 >> 1
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox9.Text = "Open on Thrust Limit"
                            Else
                                form2.TextBox9.Text = "Open on Position Limit"
                            End If

                            number1 = a09
                            number1 = number1 >> 2
                            number1 = number1 And 1

                            If number1 = 1 Then
                                form2.TextBox10.Text = "Close on Thrust Limit"
                            Else
                                form2.TextBox10.Text = "Close on Position Limit"

                            End If
                        Else
                            ' Any model code without a branch fills all three boxes with Unknown
                            ' Actuator, whatever a09 holds.
                            form2.TextBox8.Text = "Unknown Actuator"
                            ' These boxes are overwritten on every file, so a previous file's
                            ' wording never remains under an unknown model.
                            form2.TextBox9.Text = "Unknown Actuator"
                            form2.TextBox10.Text = "Unknown Actuator"
                        End If

                    End If

                    If a10 = "-1" Then
                        form2.TextBox11.Text = "Parameter Unavailable"
                    Else
                        Dim percent As Decimal
                        ' Assigning the text to a Decimal converts it to a number before the
                        ' division.
                        percent = a10
                        ' Decimal keeps the fraction, so 2550 gives 25.5%.
                        percent = percent / 100
                        ' The Decimal is converted to text using the current culture, so 25.5 can
                        ' appear as 25,5 where a comma is the decimal separator.
                        result = percent
                        result = result & "%"

                        form2.TextBox11.Text = result
                    End If

                    If a38 = "-1" Then
                        form2.TextBox12.Text = "Parameter Unavailable"
                    Else
                        Dim percent As Decimal
                        ' The same Decimal steps as for a10, but with a divisor of 10. For
                        ' example, 1000 shows 100%.
                        percent = a38
                        ' Scaled by 10 rather than 100, so 955 gives 95.5%.
                        percent = percent / 10
                        result = percent
                        result = result & "%"

                        form2.TextBox12.Text = result
                    End If

                    If a39 = "-1" Then
                        form2.TextBox13.Text = "Parameter Unavailable"
                    Else
                        Dim percent As Decimal
                        percent = a39
                        percent = percent / 10
                        result = percent
                        result = result & "%"

                        form2.TextBox13.Text = result
                    End If

                    ' a41 follows the same divide-by-10 rule as a38 and a39. For example, 5 shows
                    ' 0.5%.
                    If a41 = "-1" Then
                        form2.TextBox14.Text = "Parameter Unavailable"
                    Else
                        Dim percent As Decimal
                        percent = a41
                        percent = percent / 10
                        result = percent
                        result = result & "%"

                        form2.TextBox14.Text = result
                    End If

                    ' Only a50 is tested for -1. The And operators here do not short-circuit, so
                    ' all eight IsNumeric calls run every time.
                    If a50 = "-1" Then
                        form2.TextBox15.Text = "Parameter Unavailable"

                    ElseIf IsNumeric(a50) And IsNumeric(a51) And IsNumeric(a52) And IsNumeric(a53) And IsNumeric(a54) And
                           IsNumeric(a55) And IsNumeric(a56) And IsNumeric(a57) Then
                        ' The serial text is 32 characters: four from each of a50 to a57, most
                        ' significant byte first. Example: a50 = 1094861636 starts the text with
                        ' "ABCD". Only this block checks IsNumeric on all eight parts. A
                        ' non-numeric or empty part sends the whole serial to Parameter
                        ' Unavailable, but a part that is "-1" passes and decodes as four Chr(255)
                        ' characters.
                        Dim number As Integer

                        ' IsNumeric only reports that the text is a number. Each part must still
                        ' fit an Integer, as described for a05.
                        number = a50
                        number = number >> 24
                        number = number And 255

                        ' [type] now holds one character at a time and overwrites the model name.
                        ' TextBox3 already holds that name.
                        [type] = Chr(number)
                        ' result starts over here instead of appending, so text left in it by
                        ' earlier blocks never reaches the serial.
                        result = [type]

                        number = a50
                        number = number >> 16
                        number = number And 255

                        [type] = Chr(number)
                        result = result & [type]

                        number = a50
                        number = number >> 8
                        number = number And 255

                        [type] = Chr(number)
                        result = result & [type]

                        number = a50
                        number = number And 255

                        [type] = Chr(number)
                        result = result & [type]

                        ' a51 supplies characters 5 to 8 in the same top-byte-first order. a52 to
                        ' a56 continue the pattern, four characters each.
                        number = a51
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a51
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a51
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a51
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a52
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a52
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a52
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a52
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a53
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a53
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a53
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a53
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a54
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a54
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a54
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a54
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a55
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a55
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a55
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a55
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a56
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a56
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a56
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a56
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        ' a57 supplies characters 29 to 32, the last of the serial text.
                        number = a57
                        number = number >> 24
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a57
                        number = number >> 16
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a57
                        number = number >> 8
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        number = a57
                        number = number And 255
                        [type] = Chr(number)
                        result = result & [type]

                        ' The 32 characters are shown with no separators.
                        form2.TextBox15.Text = result

                    Else
                        ' Reached when a50 is present but any of the eight parts is not numeric
                        ' text, for example an empty string.
                        form2.TextBox15.Text = "Parameter Unavailable"
                    End If

                    If a79 = "-1" Then
                        form2.TextBox16.Text = "Parameter Unavailable"
                    Else
                        ' a79 is a String compared with numbers, so it is converted to Double.
                        ' Codes 0 to 12 have names, and anything else shows Error - Out of Range.
                        If a79 = 0 Then
                            result = "Disabled"
                        ElseIf a79 = 1 Then
                            result = "Availability"
                        ElseIf a79 = 2 Then
                            result = "Fault"
                        ElseIf a79 = 3 Then
                            result = "Open Limit"
                        ElseIf a79 = 4 Then
                            result = "Close Limit"
                        ElseIf a79 = 5 Then
                            result = "Opening Thrust Limit"
                        ElseIf a79 = 6 Then
                            result = "Closing Thrust Limit"
                        ElseIf a79 = 7 Then
                            result = "Thrust Limit"
                        ElseIf a79 = 8 Then
                            result = "Super Cap Power"
                        ElseIf a79 = 9 Then
                            result = "Blinker"
                        ElseIf a79 = 10 Then

                            ' number is an Integer, so a99 / 10 is rounded to a whole percent
                            ' using round half to even. For example, 455 gives 46% and 445 gives
                            ' 44%.
                            Dim number As Integer
                            ' a99 has no -1 test of its own. A missing a99 becomes -1, and -1 / 10
                            ' = -0.1 rounds to 0, so the box shows Intermediate Position:- 0%.
                            number = a99
                            number = number / 10
                            result = number

                            result = "Intermediate Position:- " & result & "%"

                        ElseIf a79 = 11 Then
                            result = "Super Cap Fault"
                        ElseIf a79 = 12 Then
                            result = "Remote Control Available"
                        Else
                            ' Negative codes other than -1, and codes above 12, end here.
                            result = "Error - Out of Range"
                        End If
                        form2.TextBox16.Text = result
                    End If

                    If a91 = "-1" Then
                        form2.TextBox17.Text = "Parameter Unavailable"

                    Else

                        ' result is a String, so / converts it to Double and keeps the fraction.
                        ' For example, 2500 gives "2.5sec(s)". This is unlike the Integer
                        ' conversions for a94 and a323.
                        result = a91
                        ' The Double quotient is turned back into text with the current culture's
                        ' decimal separator, so 2.5 may read 2,5.
                        result = result / 1000
                        result = result & "sec(s)"

                        form2.TextBox17.Text = result

                    End If

                    If a92 = "-1" Then
                        form2.TextBox18.Text = "Parameter Unavailable"
                        form2.TextBox19.Text = "Parameter Unavailable"
                    Else
                        Dim number As Integer

                        ' Codes 0 to 4 name the action. The position box is filled only for code
                        ' 3.
                        If a92 = 0 Then
                            result = "Close"
                        ElseIf a92 = 1 Then
                            result = "Open"
                        ElseIf a92 = 2 Then
                            result = "StayPut"
                        ElseIf a92 = 3 Then
                            result = "Go to Position"
                        ElseIf a92 = 4 Then
                            result = "Disabled"
                        Else
                            result = "Error - Out of Range"
                        End If
                        ' TextBox18 is always written before the position box is decided, so the
                        ' test that follows sees this branch's exact text.
                        form2.TextBox18.Text = result

                        ' This must match the exact text assigned in the branch above ("Go to
                        ' Position", lower-case "to"). If either spelling changes alone, TextBox19
                        ' shows N/A.
                        If result = "Go to Position" Then

                            ' The quotient is stored in an Integer, so the percent is whole,
                            ' rounded half to even. 2550 and 2650 both show 26%.
                            number = a93
                            ' a93 has no -1 test. A missing a93 gives -1 / 100 = -0.01, which
                            ' rounds to 0 and shows 0%.
                            number = number / 100
                            result = number
                            result = result & "%"

                            form2.TextBox19.Text = result

                        Else
                            ' For any action other than Go to Position, the position box shows N/A
                            ' instead of a stale value.
                            form2.TextBox19.Text = "N/A"
                        End If

                    End If

                    If a94 = "-1" Then
                        form2.TextBox20.Text = "Parameter Unavailable"

                    Else
                        Dim number As Integer

                        ' number is an Integer, so seconds are rounded to whole numbers, half to
                        ' even. 2500 gives 2 and 3500 gives 4.
                        number = a94
                        number = number / 1000
                        result = number
                        result = result & "sec(s)"

                        form2.TextBox20.Text = result

                    End If

                    If a95 = "-1" Then
                        form2.TextBox21.Text = "Parameter Unavailable"
                        form2.TextBox22.Text = "Parameter Unavailable"
                    Else
                        Dim number As Integer

                        If a95 = 0 Then
                            result = "Close"
                        ElseIf a95 = 1 Then
                            result = "Open"
                        ElseIf a95 = 2 Then
                            result = "StayPut"
                        ElseIf a95 = 3 Then
                            result = "Go To Position"
                        ElseIf a95 = 4 Then
                            result = "Disabled"
                        Else
                            result = "Error - Out of Range"
                        End If
                        ' TextBox21 is written before the position test for the same reason as
                        ' TextBox18.
                        form2.TextBox21.Text = result

                        ' This compares against this block's own spelling "Go To Position", which
                        ' differs in case from the a92 block. The two must each stay in step with
                        ' their own branch.
                        If result = "Go To Position" Then
                            ' a96 has no -1 test. A missing a96 shows 0%, as for a93.
                            number = a96
                            number = number / 100
                            result = number
                            result = result & "%"
                        Else
                            ' result is reused for the N/A text, so TextBox22 is written once
                            ' after either branch.
                            result = "N/A"
                        End If
                        form2.TextBox22.Text = result
                    End If

                    If a322 = "-1" Then
                        form2.TextBox23.Text = "Parameter Unavailable"
                    Else
                        ' Only 0 and 1 are named. Any other value, including an empty one that
                        ' converts, shows Error.
                        If a322 = 0 Then
                            ' The String is converted to Double for each comparison, so a value of
                            ' 0 or 1 selects a name and anything else gives Error.
                            result = "Disabled"
                        ElseIf a322 = 1 Then
                            result = "Enabled"
                        Else
                            result = "Error"

                        End If
                        form2.TextBox23.Text = result
                    End If

                    If a323 = "-1" Then
                        form2.TextBox24.Text = "Parameter Unavailable"
                    Else
                        Dim number As Integer

                        number = a323
                        ' Whole seconds only, as for a94. 1500 gives 2.
                        number = number / 1000
                        ' Example: 2500 gives 2.5, which rounds half to even to 2.
                        result = number
                        result = result & "sec(s)"

                        form2.TextBox24.Text = result
                    End If

                    If a324 = "-1" Then
                        form2.TextBox25.Text = "Parameter Unavailable"
                    Else
                        Dim number As Integer

                        number = a324
                        ' Whole percent only. For example, 1234 gives 12%.
                        number = number / 100
                        ' Rounding is half to even: 1250 gives 12 and 1350 gives 14.
                        result = number
                        result = result & "%"

                        form2.TextBox25.Text = result
                    End If

                    ' a325 has no -1 check, so a missing parameter shows Error, not Parameter
                    ' Unavailable.
                    If a325 = 0 Then
                        form2.TextBox26.Text = "Position"
                    ElseIf a325 = 1 Then
                        form2.TextBox26.Text = "Thrust/Torque"
                    Else
                        form2.TextBox26.Text = "Error"
                    End If

                    ' a350 to a370 are copied as the raw text from the file, with no scaling.
                    If a350 = "-1" Then
                        form2.TextBox27.Text = "Parameter Unavailable"
                    Else
                        ' The text is copied exactly as read, including any spaces or line breaks
                        ' before its '<'.
                        form2.TextBox27.Text = a350
                    End If

                    If a354 = "-1" Then
                        form2.TextBox28.Text = "Parameter Unavailable"
                    Else
                        form2.TextBox28.Text = a354
                    End If

                    If a358 = "-1" Then
                        form2.TextBox29.Text = "Parameter Unavailable"
                    Else
                        form2.TextBox29.Text = a358
                    End If

                    If a362 = "-1" Then
                        form2.TextBox30.Text = "Parameter Unavailable"
                    Else
                        form2.TextBox30.Text = a362
                    End If

                    If a366 = "-1" Then
                        form2.TextBox31.Text = "Parameter Unavailable"
                    Else
                        form2.TextBox31.Text = a366
                    End If

                    If a370 = "-1" Then
                        form2.TextBox32.Text = "Parameter Unavailable"
                    Else
                        form2.TextBox32.Text = a370
                    End If

                    ' When a34 is missing, only TextBox33 is written. TextBox34, TextBox36,
                    ' TextBox37 and the two labels keep whatever the previous file left in the
                    ' shared form2.
                    If a34 = "-1" Then
                        form2.TextBox33.Text = "parameter unavailable"
                    Else
                        Dim number As Integer
                        number = a34
                        ' Bit 11 of a34 decides whether the fieldbus fields are filled. Because
                        ' form2 is shared by every file opened, a file without bit 11 empties
                        ' TextBox34, TextBox36 and TextBox37 and hides their labels, and a file
                        ' with it shows the labels again.
                        number = number >> 11
                        number = number And 1

                        If number = 1 Then
                            ' a374 and a378 have no -1 test of their own, so a missing one shows
                            ' "-1" here.
                            form2.TextBox33.Text = a374
                            form2.TextBox34.Text = a378
                            ' Showing the labels undoes a Hide left by an earlier file in the same
                            ' session.
                            form2.Label36.Show()
                            form2.Label37.Show()

                            ' a1024 is a String compared with the number -1, so it is converted to
                            ' Double. A missing or empty parameter matches.
                            If a1024 = -1 Then
                                form2.TextBox36.Text = "Parameter Unavailable"
                            Else
                                form2.TextBox36.Text = a1024
                            End If

                            If a1025 = -1 Then
                                form2.TextBox37.Text = "Paramater Unavailable"
                            Else
                                ' a1025 codes 0 to 4 name the fieldbus type. Any other number
                                ' shows Error.
                                If a1025 = 0 Then
                                    ' a1025's text is converted to Double for each comparison.
                                    ' Only 0 to 4 select a name.
                                    form2.TextBox37.Text = "Unknown"
                                ElseIf a1025 = 1 Then
                                    form2.TextBox37.Text = "Modbus"
                                ElseIf a1025 = 2 Then
                                    form2.TextBox37.Text = "Profibus"
                                ElseIf a1025 = 3 Then
                                    form2.TextBox37.Text = "Foundation Field Bus"
                                ElseIf a1025 = 4 Then
                                    form2.TextBox37.Text = "Device Net"
                                Else
                                    ' Any other number, fractions included, ends here.
                                    form2.TextBox37.Text = "Error"
                                End If
                            End If
                        Else
                            form2.Label36.Hide()
                            form2.Label37.Hide()
                            ' TextBox33 is not cleared with these three because it is always
                            ' rewritten just after.
                            form2.TextBox34.Text = ""
                            form2.TextBox36.Text = ""
                            form2.TextBox37.Text = ""

                            ' When bit 11 is clear, TextBox33 depends on bit 10 alone.
                            number = a34
                            ' number was shifted by 11 above, so it is reloaded from a34 before
                            ' bit 10 is tested.
                            number = number >> 10
                            number = number And 1

                            If number = 1 Then
                                form2.TextBox33.Text = a374
                            Else
                                ' With both bits 10 and 11 clear, TextBox33 shows N/A, and a374 is
                                ' not shown at all.
                                form2.TextBox33.Text = "N/A"

                            End If
                        End If

                    End If

                    ' Show returns at once. The fields assigned below still appear, because they
                    ' are set before this handler returns and the window repaints.
                    form2.Show()

                    ' Clearing file1 makes the check at the top fail on the next click if that
                    ' dialog is cancelled. The error branches return before this line, and the
                    ' next click clears file1 before its dialog.
                    file1 = vbNullString

                    ' a501 is tested for -1 as text. Any other text is converted to Integer for
                    ' decoding.
                    If a501 = "-1" Then
                        form2.TextBox80.Text = "Parameter Unavailable"
                    Else
                        Dim IRSofware As String
                        Dim number As Integer
                        ' a501 is four character codes, most significant byte first, with "v" in
                        ' front. Example: 825111088 (31 2E 32 30 hex) gives "v1.20". The same
                        ' rules apply as for the revision above: the value must fit an Integer,
                        ' and codes above 127 follow the code page.
                        number = a501
                        number = number >> 24
                        number = number And 255

                        [type] = Chr(number)
                        IRSofware = [type]

                        number = a501
                        number = number >> 16
                        number = number And 255

                        [type] = Chr(number)
                        IRSofware = IRSofware & [type]

                        number = a501
                        number = number >> 8
                        number = number And 255

                        [type] = Chr(number)
                        IRSofware = IRSofware & [type]

                        number = a501
                        number = number And 255

                        [type] = Chr(number)
                        IRSofware = IRSofware & [type]

                        ' The prefix is added after all four characters, giving five characters in
                        ' all.
                        IRSofware = "v" & IRSofware
                        form2.TextBox80.Text = IRSofware
                    End If

                    ' A missing a300 (-1) falls to the Else and shows Parameter Unavailable. Only
                    ' 0, 1 and 2 have names.
                    If a300 = 0 Then
                        ' a300's text is converted to Double for each comparison, so only 0, 1 and
                        ' 2 select a name.
                        result = "Linear"
                    ElseIf a300 = 1 Then
                        result = "Input Only"
                    ElseIf a300 = 2 Then
                        result = "Input and Output"
                    Else
                        result = "Parameter Unavailable"
                    End If
                    form2.TextBox7.Text = result

                    ' a301 to a321 have no -1 check. String / Integer divides as Double, so 1234
                    ' shows 12.34%, and a missing parameter shows -0.01%.
                    result = a301 / 100
                    ' result already holds the quotient as text, so & just appends the sign. The
                    ' decimal separator follows the current culture.
                    result = result & "%"
                    form2.TextBox40.Text = result

                    result = a302 / 100
                    result = result & "%"
                    form2.TextBox41.Text = result

                    result = a303 / 100
                    result = result & "%"
                    form2.TextBox42.Text = result

                    ' The box numbers skip 43 here. a304 to a311 fill TextBox44 to TextBox51.
                    result = a304 / 100
                    result = result & "%"
                    form2.TextBox44.Text = result

                    result = a305 / 100
                    result = result & "%"
                    form2.TextBox45.Text = result

                    result = a306 / 100
                    result = result & "%"
                    form2.TextBox46.Text = result

                    result = a307 / 100
                    result = result & "%"
                    form2.TextBox47.Text = result

                    result = a308 / 100
                    result = result & "%"
                    form2.TextBox48.Text = result

                    result = a309 / 100
                    result = result & "%"
                    form2.TextBox49.Text = result

                    result = a310 / 100
                    result = result & "%"
                    form2.TextBox50.Text = result

                    result = a311 / 100
                    result = result & "%"
                    form2.TextBox51.Text = result

                    result = a312 / 100
                    result = result & "%"
                    ' From a312 the target jumps to TextBox67. a312 to a321 fill TextBox67 to
                    ' TextBox76.
                    form2.TextBox67.Text = result

                    result = a313 / 100
                    result = result & "%"
                    form2.TextBox68.Text = result

                    result = a314 / 100
                    result = result & "%"
                    form2.TextBox69.Text = result

                    result = a315 / 100
                    result = result & "%"
                    form2.TextBox70.Text = result

                    result = a316 / 100
                    result = result & "%"
                    form2.TextBox71.Text = result

                    result = a317 / 100
                    result = result & "%"
                    form2.TextBox72.Text = result

                    result = a318 / 100
                    result = result & "%"
                    form2.TextBox73.Text = result

                    result = a319 / 100
                    result = result & "%"
                    form2.TextBox74.Text = result

                    result = a320 / 100
                    result = result & "%"
                    form2.TextBox75.Text = result

                    result = a321 / 100
                    result = result & "%"
                    form2.TextBox76.Text = result

                    ' These four values are shown divided by 1000 with no unit. For example, 1500
                    ' shows 1.5, and a missing value shows -0.001.
                    result = a14 / 1000
                    ' A String divided by an Integer gives a Double, so the fraction is kept here,
                    ' unlike the Integer blocks above that round to whole numbers.
                    form2.TextBox53.Text = result

                    result = a15 / 1000
                    form2.TextBox54.Text = result

                    result = a16 / 1000
                    form2.TextBox55.Text = result

                    result = a17 / 1000
                    form2.TextBox56.Text = result

                    ' a11 holds two 16-bit values. The low half goes to TextBox58 and the high
                    ' half to TextBox59, each divided by 100. Example: 327684000 (high 5000, low
                    ' 4000) shows 40% and 50%.
                    result = a11
                    ' The And converts the text to a whole number before masking, and the mask
                    ' keeps the low 16 bits, 0 to 65535.
                    result = result And 65535
                    result = result / 100
                    result = result & "%"
                    form2.TextBox58.Text = result

                    result = a11
                    ' Shifting right by 16 drops the low half. The mask afterwards also clears the
                    ' sign bits that a negative a11 would leave.
                    result = result >> 16
                    result = result And 65535
                    result = result / 100
                    result = result & "%"
                    form2.TextBox59.Text = result

                    ' 0 and 1 are the only named values. A missing parameter (-1) shows Parameter
                    ' Unavailable.
                    If a327 = 0 Then
                        result = "Knob Enable"
                    ElseIf a327 = 1 Then
                        result = "Knob Disable"
                    Else
                        result = "Parameter Unavailable"
                    End If
                    ' TextBox60 is always written, so a missing value replaces the previous file's
                    ' text.
                    form2.TextBox60.Text = result

                    ' 0, 1 and 2 are the only named values. Anything else, including a missing
                    ' parameter, shows Parameter Unavailable.
                    If a1040 = 0 Then
                        ' a1040 is an Object. When it holds the value text, that text is converted
                        ' to a number for the comparison. When it holds the Integer -1, it matches
                        ' no branch.
                        result = "Enabled"
                    ElseIf a1040 = 1 Then
                        result = "Disabled"
                    ElseIf a1040 = 2 Then
                        result = "Switched"
                    Else
                        result = "Parameter Unavailable"
                    End If
                    form2.TextBox35.Text = result

                    ' Divided by 100, so 7550 gives 75.5%.
                    result = a76
                    result = result / 100
                    result = result & "%"
                    form2.TextBox62.Text = result

                    ' a60 is shown as stored, with " K" appended.
                    result = a60
                    result = result & " K"
                    form2.TextBox63.Text = result

                    ' Zero is shown as Disabled rather than 0%. Any other value is divided by 100,
                    ' so 2500 gives 25%.
                    If a58 = 0 Then
                        result = "Disabled"
                    Else
                        ' Only nonzero values reach here. For example, 125 shows 1.25%.
                        result = a58
                        result = result / 100
                        result = result & "%"
                    End If
                    form2.TextBox65.Text = result

                    ' Divided by 10, so 955 gives 95.5%.
                    result = a59
                    result = result / 10
                    result = result & "%"
                    form2.TextBox66.Text = result

                    ' a77 is shown as stored, with only a percent sign added.
                    result = a77
                    result = result & "%"
                    form2.TextBox64.Text = result

                    ' Only the low 16 bits of a30 are used, multiplied by 5 and then divided by
                    ' 1000. For example, a low half of 300 gives "1.5 sec(s)".
                    result = a30
                    result = result And 65535
                    ' Multiplying by 5 before dividing keeps the fraction in the Double division.
                    ' For example, 301 × 5 = 1505 shows as 1.505 sec(s).
                    result = result * 5
                    result = result / 1000
                    result = result & " sec(s)"
                    form2.TextBox57.Text = result

                    'Stroke
                    Dim model As String
                    ' The stroke conversion depends on the model text already written to TextBox3,
                    ' not on a34 itself. The model names assigned earlier and the names compared
                    ' here must stay identical, or the stroke shows Parameter Unavailable.
                    model = form2.TextBox3.Text

                    If model = "CVL 500" Then

                        result = a08
                        result2 = a07
                        ' Both operands are Strings; - converts them to Double. A missing a07 or
                        ' a08 arrives here as -1 and is subtracted like any other number.
                        result = result - result2
                        ' The difference a08 - a07 divided by this constant is shown as
                        ' millimetres, and that divided by 25.4 is shown as inches. For example, a
                        ' difference of 8798.944127 gives 100.00 (mm) and 3.94 (Inches). If a07 is
                        ' greater than a08, the stroke shows as negative.
                        result = result / 87.98944127
                        ' result2 keeps the millimetre figure before result is divided again for
                        ' inches.
                        result2 = result
                        ' Example: 254 mm gives 10 inches.
                        result = result / 25.4

                        ' The arguments ask for two decimals and TriState.False for digit
                        ' grouping, so no thousands separator is added.
                        result2 = FormatNumber(result2, 2, , , TriState.False)
                        ' Both figures are rounded only when formatted. The unrounded millimetre
                        ' value is the base for the inches, so 100 mm shows 3.94, from 3.937.
                        result = FormatNumber(result, 2, , , TriState.False)
                        ' The inch figure comes first in the text, then the millimetre figure.
                        result = result & " (Inches)" & " / " & result2 & " (mm)"

                        form2.TextBox52.Text = result

                    ElseIf model = "CVL 1500" Or model = "CVL 1000" Then

                        result = a08
                        result2 = a07
                        result = result - result2
                        ' CVL 1500 and CVL 1000 share this constant. A difference of
                        ' 6518.986842533 gives 100.00 (mm) and 3.94 (Inches).
                        result = result / 65.18986842533
                        ' Example: a difference of 651.8986842533 gives 10.00 (mm) and 0.39
                        ' (Inches).
                        result2 = result
                        result = result / 25.4

                        result2 = FormatNumber(result2, 2, , , TriState.False)
                        result = FormatNumber(result, 2, , , TriState.False)
                        result = result & " (Inches)" & " / " & result2 & " (mm)"

                        form2.TextBox52.Text = result

                    ElseIf model = "CVL 5000" Then

                        result = a08
                        result2 = a07
                        result = result - result2
                        ' A difference of 29239.766081871346 gives 100.00 (mm) and 3.94 (Inches).
                        result = result / 292.39766081871346
                        result2 = result
                        result = result / 25.4

                        result2 = FormatNumber(result2, 2, , , TriState.False)
                        result = FormatNumber(result, 2, , , TriState.False)
                        result = result & " (Inches)" & " / " & result2 & " (mm)"
                        form2.TextBox52.Text = result

                    ElseIf model = "CVQ 1200" Or model = "CVQ 2400" Then

                        ' Both rotary model names share this branch and its constant.
                        result = a08
                        result2 = a07
                        result = result - result2
                        ' Rotary models are shown in degrees with no division. For example, a
                        ' difference of 1000 × 0.0252685546875 gives "25.27 Degrees".
                        result = result * 0.0252685546875
                        ' Example: a difference of 3600 gives 90.966796875, shown as 90.97
                        ' Degrees.
                        result = FormatNumber(result, 2, , , TriState.False)
                        result = result & " Degrees"

                        form2.TextBox52.Text = result
                    Else
                        ' Unknown models and a missing a34 both end here, because TextBox3 then
                        ' holds neither model name.
                        result = "Parameter Unavailable"
                        ' TextBox52 is always written, so the previous file's stroke never remains
                        ' on screen.
                        form2.TextBox52.Text = result
                    End If

                Else

                    MessageBox.Show("File selected is not a Dorrero GALDENIX xml file", "Error Message", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                                              MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' The report window is closed first because it is a separate top-level window, and then this
    ''' form is closed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' form2 is the single instance shared by every report, so this closes whichever report is
        ' currently displayed.
        form2.Close()
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
