Imports System.Reflection

''' <summary>
''' Drives HydrEau's forms as a user does: the default instances that the program itself opens,
''' text typed into their boxes, clicks, and the modal windows that a click brings up.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property DefaultForms As HydrEau.My.MyProject.MyForms
        Get
            Return HydrEau.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Signs in on the sign-in window with a pair from LoginForm1.vb.</summary>
    Friend Function SignIn(user As String, password As String) As String
        Dim login = DefaultForms.LoginForm1
        login.Show()
        login.Nomdutilisateur.Text = user
        login.Motdepasse.Text = password
        Return Dialog(Sub() login.OK.PerformClick())
    End Function

    ''' <summary>Types "Name=value" pairs into the form's boxes, clicks its button and returns the form.</summary>
    Friend Function Compute(form As Form, button As String, ParamArray inputs() As String) As Form
        Fill(form, inputs)
        CType(form.Controls(button), Button).PerformClick()
        Return form
    End Function

    ''' <summary>Shows the form and types "Name=value" pairs into its boxes.</summary>
    Friend Sub Fill(form As Form, ParamArray inputs() As String)
        form.Show()
        For Each pair In inputs
            Dim parts = pair.Split("="c)
            form.Controls(parts(0)).Text = parts(1)
        Next
    End Sub

    Friend Function Result(form As Form, box As String) As Double
        Return CDbl(form.Controls(box).Text)
    End Function

    ''' <summary>
    ''' Runs a click and answers the first modal window it brings up: answer acts on it, or it is
    ''' closed. Returns the window's message (or its title), Nothing when none came up.
    ''' </summary>
    Friend Function Dialog(click As Action, Optional answer As Action(Of Form) = Nothing) As String
        Dim seen As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If modal Is Nothing Then Return
                timer.Stop()
                Dim message = modal.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                seen = If(message Is Nothing, modal.Text, CStr(message.GetValue(modal)))
                If answer Is Nothing Then modal.Close() Else answer(modal)
            End Sub
        timer.Start()
        click()
        timer.Stop()
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>Clicks the menu's button and returns the form of that type that it opened.</summary>
    Friend Function Opens(menu As Form, button As String, expected As Type) As Form
        For Each open In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is expected).ToList()
            open.Close()
        Next
        menu.Show()
        CType(menu.Controls(button), Button).PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is expected AndAlso f.Visible)
    End Function
End Module
