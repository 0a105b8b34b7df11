' Finds a control of a form by its name, as the designer names it.
Module Controlli
    Function Controllo(Of T As Control)(form As Form, nome As String) As T
        Return CType(form.Controls.Find(nome, True)(0), T)
    End Function
End Module
