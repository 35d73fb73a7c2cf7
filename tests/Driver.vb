<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user does: controls are found by name, buttons are clicked, and
''' the modal MsgBox and InputBox dialogs are answered from a timer that ticks inside their loop.
''' </summary>
Module Driver
    Function Shown(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Return form
    End Function

    Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Sub Click(form As Form, name As String)
        CType(Find(form, name), Button).PerformClick()
    End Sub

    Sub AddCamera(form As Form, type As String, x As String, y As String)
        Find(form, "ComboBox1").Text = type
        Find(form, "TextBox1").Text = x
        Find(form, "TextBox2").Text = y
        Click(form, "AddFunction")
    End Sub

    Function Table(form As Form, grid As String) As DataTable
        Return CType(CType(Find(form, grid), DataGrid).DataSource, DataTable)
    End Function

    Function Rows(form As Form, grid As String) As IEnumerable(Of DataRow)
        Return Table(form, grid).Rows.Cast(Of DataRow)()
    End Function

    Function CameraIDs(form As Form) As Integer()
        Return Rows(form, "DataGrid2").Select(Function(r) CInt(r("ID"))).ToArray()
    End Function

    ''' <summary>The names of the yellow grid cells, in order.</summary>
    Function Lit(form As Form) As String()
        Return Rows(form, "DataGrid1").Select(Function(r) CType(r("Obj"), Button)) _
            .Where(Function(b) b.BackColor = Color.Yellow).Select(Function(b) b.Name).OrderBy(Function(n) n).ToArray()
    End Function

    ''' <summary>
    ''' Presses Reset and checks the loaded state: every cell black with no camera, no camera rows,
    ''' and the next camera gets ID 1.
    ''' </summary>
    Sub AssertResetRestoresTheLoadedState(form As Form)
        Click(form, "ResetFunction")
        Assert.Empty(Lit(form))
        Assert.Empty(CameraIDs(form))
        Assert.All(Rows(form, "DataGrid1"), Sub(r) Assert.Equal("", r("Kameralar")))
        AddCamera(form, "Camera 360", 4, 4)
        Assert.Equal({1}, CameraIDs(form))
    End Sub

    ''' <summary>
    ''' Clicks the button and answers the dialog that it opens: a MsgBox is closed, an InputBox gets
    ''' the reply and OK. Returns what the dialog said.
    ''' </summary>
    Function ClickAndAnswer(form As Form, name As String, Optional reply As String = "") As String
        Dim said As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If dialog Is Nothing Then Return
                timer.Stop()
                ' Mono's message box keeps its text in this field; the InputBox shows it in a Label.
                Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If text IsNot Nothing Then
                    said = CStr(text.GetValue(dialog))
                    dialog.Close()
                Else
                    said = dialog.Controls.OfType(Of Label)().First().Text
                    dialog.Controls.OfType(Of TextBox)().First().Text = reply
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                End If
            End Sub
        timer.Start()
        Try
            Click(form, name)
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function
End Module
