Imports System.Reflection

''' <summary>
''' Answers a test's modal dialogs from a timer, as a user would, so that the code after each
''' ShowDialog runs.
''' </summary>
Public Module Dialogs
    Private Ticker As Timer

    ''' <summary>
    ''' Runs each action, in order, on the next modal dialog that opens, and returns the dialogs'
    ''' texts. A dialog past the expected ones, or one whose action fails, is closed, so that the test
    ''' fails instead of waiting, until StopAnswering.
    ''' </summary>
    Public Function Answer(ByVal ParamArray Actions() As Action(Of Form)) As List(Of String)
        StopAnswering()
        Dim Queue As New Queue(Of Action(Of Form))(Actions)
        Dim Seen As New List(Of Form)
        Dim Texts As New List(Of String)
        Ticker = New Timer With {.Interval = 50}
        AddHandler Ticker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.Modal AndAlso f.Visible AndAlso Not Seen.Contains(f) Then
                                            Seen.Add(f)
                                            Dim MessageText As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            Texts.Add(If(MessageText IsNot Nothing, MessageText.GetValue(f), f.Controls.OfType(Of Label).Select(Function(l) l.Text).FirstOrDefault))
                                            Dim Act As Action(Of Form) = If(Queue.Count > 0, Queue.Dequeue(), Sub(x) x.Close())
                                            f.BeginInvoke(Sub()
                                                              Try
                                                                  Act(f)
                                                              Catch
                                                                  f.Close()
                                                              End Try
                                                          End Sub)
                                            Exit Sub
                                        End If
                                    Next
                                End Sub
        Ticker.Start()
        Return Texts
    End Function

    Public Sub StopAnswering()
        If Ticker IsNot Nothing Then Ticker.Dispose()
        Ticker = Nothing
    End Sub

    ''' <summary>
    ''' An InputBox gets the text typed and OK pressed; another dialog gets its button of that name
    ''' pressed.
    ''' </summary>
    Public Function Reply(ByVal Text As String) As Action(Of Form)
        Return Sub(f)
                   Dim Box As TextBox = f.Controls.OfType(Of TextBox).FirstOrDefault
                   If Box IsNot Nothing Then Box.Text = Text
                   f.Controls.OfType(Of Button).First(Function(b) b.Text = If(Box Is Nothing, Text, "OK")).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' An action on a dialog of type T.
    ''' </summary>
    Public Function Act(Of T As Form)(ByVal A As Action(Of T)) As Action(Of Form)
        Return Sub(f) A(CType(f, T))
    End Function

    ''' <summary>
    ''' A click, as the user's, on a control such as a tile.
    ''' </summary>
    Public Sub ClickOn(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub
End Module
