Imports System.Reflection

' Windows Forms under Mono wants one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms through their own controls and event wiring without showing them. Math.Form1's
''' Load holds the trial check, so its tests begin behind it: the form is created, never shown, and
''' what Load sets before the check (pi) is set here.
''' </summary>
Public Module FormDriver

    Public Function NewMathForm() As Math.Form1
        Dim form As New Math.Form1()
        GetType(Math.Form1).GetField("pi", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, System.Math.PI)
        Return form
    End Function

    ''' <summary>
    ''' Raises an event through its protected On... method, as the control itself does.
    ''' </summary>
    Public Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Public Sub Click(button As Control)
        Raise(button, "OnClick")
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers the modal dialogs it opens: a message box is read and
    ''' closed, an input box gets the next reply. Returns the text each dialog showed.
    ''' </summary>
    Public Function Dialogs(action As Action, ParamArray replies() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As Integer = 0
        Using timer As New Timer()
            timer.Interval = 10
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                        If box Is Nothing Then
                            ' Mono's message box draws its text itself and keeps it in this field.
                            shown.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
                        Else
                            shown.Add(dialog.Controls.OfType(Of Label)().Single().Text)
                            box.Text = replies(answered)
                            answered += 1
                        End If
                        dialog.DialogResult = DialogResult.OK
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' A control reads as visible only inside a shown window. This moves the tabs into a plain one
    ''' and shows it; Math.Form1 itself stays unshown.
    ''' </summary>
    Public Function ShowTabs(form As Math.Form1, tab As TabPage) As Form
        Dim host As New Form()
        host.Controls.Add(form.tabGeneralProg)
        form.tabGeneralProg.SelectedTab = tab
        host.Show()
        Return host
    End Function

End Module
