''' <summary>Helpers for driving the program's forms under Xvfb and Mono.</summary>
Public Module FormDriving
    ''' <summary>Runs Action and closes every message box it shows, returning their texts.</summary>
    Public Function MessagesWhile(Action As Action) As List(Of String)
        Return MessagesWhile(Action, DialogResult.None)
    End Function

    ''' <summary>
    ''' Runs Action and answers every message box it shows with Answer (None: just closes it),
    ''' returning their texts. Its InputBoxes get Typed in turn; Nothing, or no more Typed, cancels one.
    ''' </summary>
    Public Function MessagesWhile(Action As Action, Answer As DialogResult, ParamArray Typed() As String) As List(Of String)
        Dim Seen As New List(Of String)
        Dim ToType As New Queue(Of String)(Typed)
        Dim Closer As New Timer With {.Interval = 50}
        AddHandler Closer.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Box.GetType().Name = "MessageBoxForm" Then
                        Seen.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                        If Answer <> DialogResult.None Then Box.DialogResult = Answer
                        Box.Close()
                    ElseIf Box.GetType() Is GetType(Form) AndAlso Box.CancelButton IsNot Nothing Then
                        ' Mono's InputBox is a plain form with a text box, OK and Cancel.
                        Dim Text As String = If(ToType.Count > 0, ToType.Dequeue(), Nothing)
                        Box.Controls.OfType(Of TextBox)().Single().Text = Text
                        Box.DialogResult = If(Text Is Nothing, DialogResult.Cancel, DialogResult.OK)
                    End If
                Next
            End Sub
        Closer.Start()
        Try
            Action()
        Finally
            Closer.Stop()
            Closer.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>Puts Value in the box and commits its bindings, as leaving the box does.</summary>
    Public Sub Enter(Box As Control, Value As Object)
        If TypeOf Box Is ComboBox Then
            CType(Box, ComboBox).SelectedValue = Value
        ElseIf TypeOf Box Is CheckBox Then
            CType(Box, CheckBox).Checked = CBool(Value)
        Else
            Box.Text = CStr(Value)
        End If
        For Each Bound As Binding In Box.DataBindings
            Bound.WriteValue()
        Next
    End Sub

    ''' <summary>
    ''' Shows the main window so that its menus can open child windows, without its Load (the
    ''' start and login, tested in StartTests): UseNewDatabase has already done what Load does.
    ''' </summary>
    Public Sub ShowMainWindow()
        If Main.Visible Then Return
        RemoveHandler Main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), Main, "MDI_Load"), EventHandler)
        Main.Show()
    End Sub
End Module
