Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

''' <summary>
''' Drives a real form: finds its controls and fields, and closes the message boxes it opens
''' (under Mono a MessageBoxForm, whose message is in msgbox_text).
''' </summary>
Module Ui
    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Sub Click(form As Form, name As String)
        Find(Of Button)(form, name).PerformClick()
    End Sub

    Function Field(Of T)(o As Object, name As String) As T
        Return CType(o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(o), T)
    End Function

    Function Start(Of F As {Form, New})() As F
        Dim form As New F()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs action while a timer closes every message box that opens and calls onTick with the
    ''' tick count; returns the messages, in order.
    ''' </summary>
    Function Boxes(action As Action, Optional onTick As Action(Of Integer) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim ticks = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                    box.Close()
                Next
                ticks += 1
                If onTick IsNot Nothing Then onTick(ticks)
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Clicks a check box as the user does: it toggles and raises Click.</summary>
    Sub Toggle(box As CheckBox)
        box.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>Pumps the message loop for the given time, so that timers tick.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
