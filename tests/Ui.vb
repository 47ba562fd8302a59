Imports System.Reflection
Imports Xunit

' The forms share one display and their message boxes block: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the programs' forms as a user would.</summary>
Friend Module Ui

    ''' <summary>The control of that name anywhere on the form.</summary>
    Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a Label.</summary>
    Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs action and answers the message box that it opens with the button whose text is answer
    ''' (the box is closed where it has no such button).
    ''' </summary>
    ''' <returns>"text|caption|buttons|whether it shows an icon", or Nothing where no box opened.</returns>
    Function AnswerMessageBox(ByVal answer As String, ByVal action As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    If box Is Nothing Then Return
                    timer.Stop()
                    Dim buttons = box.Controls.OfType(Of Button)().ToList()
                    shown = String.Join("|", MonoField(box, "msgbox_text"), box.Text,
                                        String.Join(",", buttons.Select(Function(b) b.Text)), MonoField(box, "icon_image") IsNot Nothing)
                    Dim chosen As Button = buttons.FirstOrDefault(Function(b) b.Text = answer)
                    If chosen Is Nothing Then box.Close() Else chosen.PerformClick()
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>A field of Mono's message box form, which draws its text and icon itself.</summary>
    Private Function MonoField(ByVal box As Form, ByVal name As String) As Object
        Return box.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
    End Function

End Module
