<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs that a click opens, from a Windows Forms timer that ticks inside their
''' modal loops. A file or print dialog gets the path, if one is given, and the button named. A
''' message box is closed, and its text is kept in Messages.
''' </summary>
Friend Class DialogAnswerer
    Implements IDisposable

    Private ReadOnly timer As New Timer With {.Interval = 100}
    Friend ReadOnly Messages As New List(Of String)

    Friend Sub New(button As String, Optional path As String = Nothing)
        AddHandler timer.Tick, Sub() Answer(button, path)
        timer.Start()
    End Sub

    Private Sub Answer(button As String, path As String)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not dialog.Visible OrElse dialog.GetType().Assembly IsNot GetType(Form).Assembly Then Continue For
            Dim controls = AllControls(dialog)
            If dialog.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                controls.OfType(Of Button)().First().PerformClick()
                Return
            End If
            If path IsNot Nothing Then
                controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
            End If
            controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
            Return
        Next
    End Sub

    Private Shared Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' The start window as the program makes it, and the report window that it fills.
''' </summary>
Friend Class Program
    Implements IDisposable

    Friend ReadOnly Start As New Form1
    Friend ReadOnly Messages As New List(Of String)

    Friend Sub New()
        Start.Show()
    End Sub

    Friend ReadOnly Property Report As Form2
        Get
            Return CType(GetType(Form1).GetField("form2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Start), Form2)
        End Get
    End Property

    ''' <summary>
    ''' Clicks "Open GALDENIX File" and answers the file dialog with the path, or cancels it.
    ''' </summary>
    Friend Sub Open(path As String)
        Using answerer As New DialogAnswerer(If(path Is Nothing, "Cancel", "Open"), path)
            Start.Button2.PerformClick()
            Messages.AddRange(answerer.Messages)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Report.Dispose()
        Start.Dispose()
    End Sub
End Class

''' <summary>
''' Export files for the tests: the example export, or a copy of it with changed values.
''' </summary>
Friend Module Exports
    Friend ReadOnly Example As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "export.xml")

    ''' <summary>
    ''' Writes the example with each parameter in values set to its new value, or left out where
    ''' the value is Nothing, and returns the new file's path.
    ''' </summary>
    Friend Function ExampleWith(ParamArray values As (Number As Integer, Value As String)()) As String
        Dim export = File.ReadAllText(Example)
        For Each v In values
            Dim tag = "<Number>" & v.Number & "</Number>"
            If v.Value Is Nothing Then
                export = export.Replace(tag, "")
            Else
                export = Regex.Replace(export, "(" & tag & "\s*<Value type=""int"">)-?\d+", "${1}" & v.Value)
            End If
        Next
        Return WriteExport(export)
    End Function

    Friend Function WriteExport(text As String) As String
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllText(file, text)
        Return file
    End Function
End Module
