''' <summary>
''' Opens the real main window as the program does, runs Convert on a typed list, and closes every
''' window after each test.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Main As New Swift_Select_Tag_Generator.Form1()

    Protected Sub New()
        Main.Show()
    End Sub

    Protected Sub Click(form As Form, name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    ''' <summary>Types the list and the name, presses Convert and hands back the HTML window.</summary>
    Protected Function Convert(list As String, name As String) As Form
        Main.Controls("TextBox1").Text = list
        Main.Controls("TextBox2").Text = name
        Click(Main, "Button1")
        Return Application.OpenForms.OfType(Of Swift_Select_Tag_Generator.Form2)().Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
    End Sub
End Class
