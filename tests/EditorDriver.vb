<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as the program does, in a fresh folder that holds the shipped map\ files, and
''' answers every message box it shows, keeping the message texts.
''' </summary>
Public Class EditorDriver
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Public ReadOnly Form As Form1
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private ReadOnly closer As New Timer With {.Interval = 50}

    Public Sub New()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "map"))
        For Each file As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "map"))
            IO.File.Copy(file, Path.Combine(folder, "map", Path.GetFileName(file)))
        Next
        Environment.CurrentDirectory = folder
        AddHandler closer.Tick, AddressOf AnswerMessageBox
        closer.Start()
        Form = New Form1()
        Form.Show()
    End Sub

    Private Sub AnswerMessageBox(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms
            If box IsNot Form AndAlso box.Visible Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                box.DialogResult = Answer
                Return
            End If
        Next
    End Sub

    ''' <summary>A private field of the form; a WithEvents control is a property over a hidden field.</summary>
    Public Function Field(name As String) As Object
        Dim plain As FieldInfo = GetType(Form1).GetField(name, Hidden)
        If plain Is Nothing Then Return GetType(Form1).GetProperty(name, Hidden).GetValue(Form)
        Return plain.GetValue(Form)
    End Function

    Public Sub SetField(name As String, value As Object)
        GetType(Form1).GetField(name, Hidden).SetValue(Form, value)
    End Sub

    Public Function CallMethod(name As String, ParamArray args() As Object) As Object
        Return GetType(Form1).GetMethod(name, Hidden).Invoke(Form, args)
    End Function

    Public ReadOnly Property Data As Form1.CStageData
        Get
            Return CType(Field("tempData"), Form1.CStageData)
        End Get
    End Property

    ''' <summary>Raises a control's event through its protected On... method, as a user's input does.</summary>
    Public Sub Raise(controlName As String, method As String, args As EventArgs)
        Dim control As Object = Field(controlName)
        control.GetType().GetMethod(method, Hidden).Invoke(control, New Object() {args})
    End Sub

    ''' <summary>Presses and releases a mouse button over the board at pixel (x, y).</summary>
    Public Sub ClickBoard(button As MouseButtons, x As Integer, y As Integer)
        Raise("pictureBoxMain", "OnMouseDown", New MouseEventArgs(button, 1, x, y, 0))
        Raise("pictureBoxMain", "OnMouseUp", New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    Public Function StageFile(index As Integer) As String
        Return Path.Combine(Environment.CurrentDirectory, "map", "edit" & index & ".dat")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SetField("modified", False)
        Form.Dispose()
        closer.Dispose()
    End Sub
End Class
