Imports System.Reflection

''' <summary>
''' Reaches the program's default instances and the members the forms keep to themselves, raises
''' the events a user's click or key press raises, and reads the message box a handler shows.
''' </summary>
Module Helpers
    Private Const Members As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>The program's default instances (My.Forms).</summary>
    Function Forms() As Global.Ungleich.My.MyProject.MyForms
        Return Global.Ungleich.My.MyProject.Forms
    End Function

    ''' <summary>The default instance of the form named <paramref name="name"/>.</summary>
    Function Sheet(name As String) As Form
        Return CType(GetType(Global.Ungleich.My.MyProject.MyForms).GetProperty(name).GetValue(Forms()), Form)
    End Function

    Function Ctl(form As Form, name As String) As Control
        Return CType(Member(form, name), Control)
    End Function

    ''' <summary>A field or property of <paramref name="owner"/>, public or not.</summary>
    Function Member(owner As Object, name As String) As Object
        Dim field = owner.GetType().GetField(name, Members)
        If field IsNot Nothing Then Return field.GetValue(owner)
        Return owner.GetType().GetProperty(name, Members).GetValue(owner)
    End Function

    ''' <summary>Calls a protected On... method, as the control does for a user's input.</summary>
    Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Members).Invoke(c, {e})
    End Sub

    Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Sub Press(box As Control, key As Char)
        Raise(box, "OnKeyPress", New KeyPressEventArgs(key))
    End Sub

    ''' <summary>
    ''' Runs <paramref name="action"/> and returns the text of the message box it shows, closing
    ''' the box as the user's OK would; Nothing when no box appeared.
    ''' </summary>
    Function Message(action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open.GetType().Name = "MessageBoxForm" Then
                        text = CStr(Member(open, "msgbox_text"))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return text
    End Function
End Module
