Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' forms as a user would. Each test runs on a thread of its own, so each
''' gets fresh default form instances; OnShown acts on a modal form from inside its loop.
''' </summary>
Module UI

    <ThreadStatic> Private failure As Exception
    <ThreadStatic> Private handled As List(Of Form)

    ''' <summary>
    ''' Runs body on a new STA thread, closes what it left open, and rethrows its first failure.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim caught As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = If(failure, ex)
                                End Try
                                For Each f As Form In New ArrayList(Application.OpenForms)
                                    f.Dispose()
                                Next
                                caught = failure
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("a form did not close")
        If caught IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(caught).Throw()
    End Sub

    ''' <summary>
    ''' Acts once on the next visible form of type T that match accepts, from inside the loop that
    ''' shows it. A failing act closes that form, so the test goes on to report it.
    ''' </summary>
    Sub OnShown(Of T As Form)(ByVal act As Action(Of T), Optional ByVal match As Func(Of T, Boolean) = Nothing)
        If handled Is Nothing Then handled = New List(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim found As T = Nothing
                For Each f As Form In Application.OpenForms
                    If TypeOf f Is T AndAlso f.Visible AndAlso Not handled.Contains(f) AndAlso (match Is Nothing OrElse match(CType(f, T))) Then found = CType(f, T) : Exit For
                Next
                If found Is Nothing Then Return
                timer.Dispose()
                handled.Add(found)
                AddHandler found.VisibleChanged, Sub() If Not found.Visible Then handled.Remove(found)
                Try
                    act(found)
                Catch ex As Exception
                    failure = If(failure, ex)
                    found.Close()
                End Try
                ' A form closed from a tick only leaves its loop on the next message: post one.
                For Each f As Form In Application.OpenForms
                    If f.IsHandleCreated Then f.BeginInvoke(New MethodInvoker(Sub() Return)) : Exit For
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button captioned answer, and adds its title to titles.
    ''' </summary>
    Sub OnMessage(ByVal answer As String, Optional ByVal titles As List(Of String) = Nothing)
        OnShown(Of Form)(Sub(box)
                             If titles IsNot Nothing Then titles.Add(box.Text)
                             Click(Control(Of Button)(box, Function(b) b.Text = answer))
                         End Sub, Function(f) f.GetType().Name = "MessageBoxForm")
    End Sub

    ''' <summary>
    ''' Types path into the next open or save dialog and confirms it.
    ''' </summary>
    Sub OnFileDialog(ByVal path As String)
        OnShown(Of Form)(Sub(dialog)
                             Control(Of ComboBox)(dialog, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox)).Text = path
                             Click(Control(Of Button)(dialog, Function(b) b.Text = "Open" Or b.Text = "Save"))
                         End Sub, Function(f) f.GetType().Name = "DialogForm")
    End Sub

    Function Control(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
        Next
        Throw New ArgumentException("no such control on " & parent.Text)
    End Function

    ''' <summary>
    ''' Raises a protected event method, such as a click on a label or picture.
    ''' </summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Function TempFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "jp2-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' Where the programs write their pages: the cache folder that they name.
    ''' </summary>
    Function CachePage(ByVal name As String) As String
        Return File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.InternetCache) & "\" & name)
    End Function

    ''' <summary>
    ''' A 2.8.0 presentation: categories Alpha to Epsilon and an empty sixth, clues "Clue A1" and
    ''' so on worth 100 to 500, B2 a daily double, and the given final line.
    ''' </summary>
    Function Presentation(Optional ByVal header As String = "[Jeoparty II 2.8.0]", Optional ByVal finalLine As String = "Capitals| Capital of France|| Paris") As String
        Dim lines As New List(Of String) From {header, "Sample", "Alpha", "Beta", "Gamma", "Delta", "Epsilon", ""}
        For Each c As Char In "ABCDEF"
            For i As Integer = 1 To 5
                lines.Add(i * 100 & "| " & If(c & i = "B2", "DD ", "") & "Clue " & c & i & "|| Answer " & c & i)
            Next
        Next
        lines.Add(finalLine)
        Return String.Join(vbLf, lines) & vbLf
    End Function
End Module
