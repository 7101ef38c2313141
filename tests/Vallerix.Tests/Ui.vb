Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread with a message loop, as the program does, and
''' answers each MessageBox from a timer: it records the box's text and clicks Reply (Yes or OK).
''' </summary>
Public NotInheritable Class Ui
    Private Shared host As Control
    Public Shared ReadOnly Messages As New List(Of String)
    Public Shared Reply As DialogResult = DialogResult.Yes

    Shared Sub New()
        ' Shared members are not touched on the new thread until this initializer has finished.
        Dim ready As New ManualResetEvent(False)
        Dim made As Control = Nothing
        Dim t As New Thread(
            Sub()
                made = New Control()
                made.CreateControl()
                Dim handle = made.Handle
                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, Sub(o, e) AnswerBoxes()
                timer.Start()
                ready.Set()
                Application.Run()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        host = made
    End Sub

    ''' <summary>
    ''' Runs action on the UI thread, closes the windows it left open and returns the texts of the
    ''' boxes it showed.
    ''' </summary>
    Public Shared Function Run(action As Action) As List(Of String)
        Dim failure As Exception = Nothing
        SyncLock Messages
            Messages.Clear()
        End SyncLock
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        Finally
                            ' Each test starts the program afresh.
                            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                f.Close()
                            Next
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Reply = DialogResult.Yes
        SyncLock Messages
            Return New List(Of String)(Messages)
        End SyncLock
    End Function

    Private Shared Sub AnswerBoxes()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim textField As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            SyncLock Messages
                Messages.Add(CStr(textField.GetValue(f)))
            End SyncLock
            ' A box with one button (OK) is closed with OK, a Yes/No box with Reply.
            f.DialogResult = If(f.Controls.OfType(Of Button)().Count() > 1, Reply, DialogResult.OK)
        Next
    End Sub
End Class
