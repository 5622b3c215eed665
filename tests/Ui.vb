Imports System.Reflection
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmMain as a user does: the window is shown, boxes are typed into and left, buttons
''' and menu items are clicked, and modal dialogs are answered with their OK button.
''' </summary>
Friend Module Ui

    Function Open() As frmMain
        Dim form As New frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function Text(form As Form, name As String) As String
        Return form.Controls(name).Text
    End Function

    ''' <summary>Types a value into a box and leaves it for the next box.</summary>
    Sub Type(form As Form, name As String, value As String)
        Dim box = form.Controls(name)
        box.Focus()
        box.Text = value
        form.SelectNextControl(box, True, True, False, True)
        Application.DoEvents()
    End Sub

    ''' <summary>A click focuses the button first; a refused value keeps the focus, and the click is lost.</summary>
    Sub Click(form As Form, name As String)
        Dim button = CType(form.Controls(name), Button)
        button.Focus()
        If button.Focused Then button.PerformClick()
        Application.DoEvents()
    End Sub

    Sub Menu(form As Form, menuName As String, itemName As String)
        Dim top = CType(form.MainMenuStrip.Items(menuName), ToolStripMenuItem)
        top.DropDownItems(itemName).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the action, answers the dialog it opens with OK, and returns the dialog's message
    ''' text when it is a message box.
    ''' </summary>
    Function AnswerDialog(action As Action) As String
        Dim message As String = Nothing
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim field = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If field IsNot Nothing Then message = field.GetValue(dialog)
                dialog.AcceptButton.PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return message
    End Function
End Module
