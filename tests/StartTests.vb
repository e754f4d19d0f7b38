Imports System.Windows.Forms
Imports Xunit

Public Class StartTests
    Inherits User

    ''' <summary>The program's own application class, with the main form it creates at start.</summary>
    Private Class Program
        Inherits Global.Logonscreenchangerxp1._0._1.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this exposes the form the program sets as its main
        ''' form at start.
        ''' </summary>
        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub TheMainFormIsForm2AndItsButtonShowsForm1()
        Dim main = New Program().CreatedMainForm()
        main.Show()

        ' The main form is the default Form2 instance that Forms also returns.
        Assert.Same(Forms.Form2, main)
        Assert.Equal("Logon Tweaker", main.Text)
        Forms.Form2.Button1.PerformClick()
        Assert.True(Forms.Form1.Visible)
        ' Showing Form1 leaves the main form open.
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub BackHidesForm1AndShowsTheSameForm2()
        Dim form1 = OpenForm1()

        ' Button11 acts as Back.
        form1.Button11.PerformClick()

        Assert.False(form1.Visible)
        Assert.True(Forms.Form2.Visible)
        ' Back reuses the one default Form2 instead of opening another.
        Assert.Single(Application.OpenForms.OfType(Of Global.Logonscreenchangerxp1._0._1.Form2)())
        Forms.Form2.Button1.PerformClick()
        Assert.True(form1.Visible)
    End Sub
End Class
