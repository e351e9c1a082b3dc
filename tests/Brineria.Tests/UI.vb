Imports System.Reflection
Imports System.Runtime.ExceptionServices

''' <summary>
''' Runs WinForms code as the program does, on an STA thread of its own, and answers the modal
''' windows (MsgBox, frmError, the colour dialog) that the code opens, from a timer.
''' </summary>
Friend Module UI

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(120000) Then Throw New TimeoutException("the UI thread did not end")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Hands the next modal window of type T to handler once it shows.</summary>
    Sub WhenShown(Of T As Form)(ByVal handler As Action(Of T))
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                   If f Is Nothing Then Return
                                   timer.Dispose()
                                   handler(f)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Runs action and closes each modal window it opens, returning their texts: a MsgBox's
    ''' message, frmError's exception message after "frmError: ", else the window's caption.
    ''' </summary>
    Function Dialogs(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not (f.Visible AndAlso f.Modal) Then Continue For
                                       Dim message As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       If message IsNot Nothing Then
                                           texts.Add(CStr(message.GetValue(f)))
                                       ElseIf TypeOf f Is Brineria.frmError Then
                                           texts.Add("frmError: " & DirectCast(f, Brineria.frmError).err.Message)
                                       Else
                                           texts.Add(f.Text)
                                       End If
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Answers the next common dialog (file or colour) by pressing its button named button, after
    ''' typing fileName into a file dialog's name box.
    ''' </summary>
    Sub Answer(ByVal button As String, Optional ByVal fileName As String = Nothing)
        WhenShown(Sub(d As Form)
                      Dim controls As IEnumerable(Of Control) = Descendants(d)
                      If fileName IsNot Nothing Then controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                      controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                  End Sub)
    End Sub

    Private Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>Clicks a control with the mouse, as a user would.</summary>
    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Lets the message loop run for a while.</summary>
    Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

End Module
