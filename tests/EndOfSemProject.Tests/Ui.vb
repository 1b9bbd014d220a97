Imports System.Reflection
Imports System.Threading

'The steps of one test at a time: Mono's Windows Forms runs one UI thread well, not several at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Runs a test's steps on a UI thread of its own, where the forms' default instances start fresh,
'and closes each modal window the steps open: a message box, whose text it keeps, or a dialog,
'which it first hands to the test. A modal window left hidden is noted among the messages.
Friend NotInheritable Class Ui

    Friend ReadOnly Messages As New List(Of String)

    Friend OnDialog As Action(Of Form)

    Friend Shared Sub Run(ByVal steps As Action(Of Ui))
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim ui As New Ui()
                Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
                AddHandler timer.Tick, AddressOf ui.CloseModal
                timer.Start()
                Try
                    steps(ui)
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Dispose()
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        End If
    End Sub

    'Clicks a grid cell's content, as a user's click on a Preview button does.
    Friend Shared Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    Private Sub CloseModal(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not form.Modal Then
                Continue For
            End If
            Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(form)))
            ElseIf Not form.Visible Then
                Messages.Add(form.Name & " is hidden but still modal")
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(form)
                If Not form.Visible Then
                    Continue For
                End If
            End If
            form.Close()
        Next
    End Sub
End Class
