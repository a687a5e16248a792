' The login checks user and password against STAB_Databas and the trial date.
Public Class LoginTests
    Inherits FormTest

    <Fact>
    Public Sub RightLoginOpensTheMainWindowAndAWrongOneIsRefused()
        Sql("STAB_Databas", "INSERT INTO användare (användare, lösen) VALUES ('anna', 'hemligt')")
        ' The stored date is thirty days after today, so the login check always runs before it,
        ' whatever day the test runs.
        Sql("STAB_Databas", "INSERT INTO måndatum (måndatum) VALUES (?)", Date.Today.AddDays(30).ToString("yyyy-MM-dd"))
        Dim f As Form42 = Open(Of Form42)()
        f.TextBox1.Text = "okänd"
        f.TextBox2.Text = "hemligt"
        ' An unknown user and a known user with the wrong password get the same message, and
        ' neither opens a Form1.
        Assert.Equal("Felaktig användare eller lösen", MessageOf(Sub() f.Button1.PerformClick()))
        f.TextBox1.Text = "anna"
        f.TextBox2.Text = "fel"
        Assert.Equal("Felaktig användare eller lösen", MessageOf(Sub() f.Button1.PerformClick()))
        Assert.Empty(Application.OpenForms.OfType(Of Form1)())

        ' Only the stored pair anna/hemligt opens exactly one Form1.
        f.TextBox2.Text = "hemligt"
        f.Button1.PerformClick()
        Assert.Single(Application.OpenForms.OfType(Of Form1)())
    End Sub

End Class
