''' <summary>
''' Opens each screen the Welcome form reaches, two help screens, and the About form's Core link,
''' then checks that all of them are still showing.
''' </summary>
Public Class WelcomeTests
    Inherits ProgramTest

    <Fact>
    Public Sub MenuButtonsLinksAndHelpButtonsOpenTheirScreens()
        Dim welcome As New EasyQuadratic.frmStartup()
        welcome.Show()
        welcome.cmdSolve.PerformClick()
        OpenForm(Of EasyQuadratic.frmMain)().cmdHelp.PerformClick()
        welcome.cmdCheckDiscriminant.PerformClick()
        OpenForm(Of EasyQuadratic.frmCheckDiscriminant)().cmdHelp.PerformClick()
        welcome.cmdPlotGraph.PerformClick()
        welcome.cmdUpdate.PerformClick()
        welcome.cmdAbout.PerformClick()
        ClickLink(OpenForm(Of EasyQuadratic.frmAbout)().cmdCore)

        ' The forms are listed in the order they opened, and only visible forms count, so no
        ' screen may have hidden another.
        Assert.Equal({"Welcome", "Equation", "Solve a Quadratic - Help", "Check Discriminant", "Check Discriminant - Help",
                      "Plot Graph", "ZincUpdate", "About", "Core Prompt"},
                     Application.OpenForms.Cast(Of Form)().Where(Function(form) form.Visible).Select(Function(form) form.Text))
    End Sub
End Class
