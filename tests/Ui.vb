Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: answers the modal windows they open, raises the
''' focus and key events that only a keyboard sends, and closes every window after each test.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    ''' <summary>The texts of the modal windows answered so far, message boxes by their message.</summary>
    Protected ReadOnly Shown As New List(Of String)

    ''' <summary>
    ''' Runs action and answers each modal window it opens with the next of answers; the last
    ''' answer repeats.
    ''' </summary>
    Protected Sub Answering(action As Action, ParamArray answers As DialogResult())
        Dim pending As New Queue(Of DialogResult)(answers)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each modal In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None).ToList()
                    Dim message = modal.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    Shown.Add(If(message Is Nothing, modal.Text, CStr(message.GetValue(modal))))
                    modal.DialogResult = If(pending.Count > 1, pending.Dequeue(), pending.Peek())
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Opens the calculator from the start window's Kalkulacja, confirming the load notice.</summary>
    Protected Function OpenCalculator() As CalculatorForm
        My.MyProject.Forms.StartForm.Show()
        Answering(Sub() My.MyProject.Forms.StartForm.CalculationButton.PerformClick(), DialogResult.OK)
        Return My.MyProject.Forms.CalculatorForm
    End Function

    ''' <summary>Types text into box and leaves it, as the user does with the keyboard.</summary>
    Protected Shared Sub Enter(box As Control, text As String)
        box.Text = text
        Raise(box, "OnLostFocus", EventArgs.Empty)
    End Sub

    ''' <summary>Sends one key press to control; returns whether the control let the key through.</summary>
    Protected Shared Function KeyAccepted(control As Control, key As Char) As Boolean
        Dim press As New KeyPressEventArgs(key)
        Raise(control, "OnKeyPress", press)
        Return Not press.Handled
    End Function

    ''' <summary>The amount a label or box shows, without its currency.</summary>
    Protected Shared Function Amount(control As Control) As Decimal
        Return Convert.ToDecimal(control.Text.Replace(" zł", ""))
    End Function

    Protected Shared Sub Raise(control As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window In Application.OpenForms.Cast(Of Form)().ToList()
            window.Dispose()
        Next
    End Sub
End Class
