''' <summary>
''' The content area of the workspace: one window at a time is open there, flagged in
''' aktivtformular under the number in its name (Form35 -> 35, FORM26 -> 26).
''' </summary>
Module Arbetsyta

    Private Function Formularnummer(ByVal formular As Form) As Integer
        Return CInt(Mid(formular.GetType().Name, 5))
    End Function

    ''' <summary>
    ''' Hides each of the given windows that aktivtformular flags as open, and clears its flag.
    ''' </summary>
    Sub Dolj_flaggade(ByVal ParamArray formular() As Form)
        For Each f As Form In formular
            Dim nummer As Integer = Formularnummer(f)
            If aktivtformular(nummer) Then f.Hide() : aktivtformular(nummer) = False
        Next
    End Sub

    ''' <summary>
    ''' Shows one window at the given place and flags it open. As in Form6's handlers, it becomes
    ''' visible off to the side and is then put in place, so a form that picks its own first
    ''' position still lands where it belongs.
    ''' </summary>
    Sub Visa_i_arbetsytan(ByVal formular As Form, ByVal topp As Integer, ByVal vanster As Integer)
        formular.Top = topp
        formular.Left = -5000
        formular.Show()
        formular.Top = topp
        formular.Left = vanster
        formular.BringToFront()
        aktivtformular(Formularnummer(formular)) = True
    End Sub

End Module
