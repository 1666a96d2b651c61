''' <summary>
''' Enters A, B and C on the discriminant form and checks the labels it fills: whether the curve
''' crosses the X axis, whether factorising works, the roots behind the link, and the error on a
''' blank box.
''' </summary>
Public Class DiscriminantTests
    Inherits ProgramTest

    ''' <summary>
    ''' Reuses an open form, so a second check can be seen to change labels that a first one set.
    ''' </summary>
    Private Shared Function Check(ByVal form As EasyQuadratic.frmCheckDiscriminant, ByVal a As String, ByVal b As String, ByVal c As String) As EasyQuadratic.frmCheckDiscriminant
        form.txtA.Text = a
        form.txtB.Text = b
        form.txtC.Text = c
        form.cmdCalc.PerformClick()
        Return form
    End Function

    Private Shared Function Check(ByVal a As String, ByVal b As String, ByVal c As String) As EasyQuadratic.frmCheckDiscriminant
        Dim form As New EasyQuadratic.frmCheckDiscriminant()
        form.Show()
        Return Check(form, a, b, c)
    End Function

    <Fact>
    Public Sub WholeRootCrossesTheAxisAndFactorises()
        Dim form As EasyQuadratic.frmCheckDiscriminant = Check("1", "-3", "2")

        Assert.Equal("There is a solution - It will cross the X-Axis", form.lblsolution.Text)
        Assert.Equal("It is possible to work out the answer using factorization", form.lblStatus.Text)
        Assert.False(form.lblTherefore.Visible)
        ' The roots stay hidden until the link is tapped.
        ClickLink(form.cmdShowAnswer)
        Assert.True(form.lblTherefore.Visible)
        Assert.Equal("Therefore, X = 2 or X = 1", form.lblTherefore.Text)
    End Sub

    <Fact>
    Public Sub RootWithAFractionNeedsTheEquation()
        ' The discriminant is 1+4 = 5, which has no whole root, so the roots are not whole and
        ' factorising is refused.
        Assert.Equal("Use Equation - Not suitable for factorization.", Check("1", "1", "-1").lblStatus.Text)
    End Sub

    <Fact>
    Public Sub ZeroDiscriminantHasASolution()
        ' The discriminant is 4-4 = 0, a single root, and this still counts as crossing.
        Assert.Equal("There is a solution - It will cross the X-Axis", Check("1", "2", "1").lblsolution.Text)
    End Sub

    <Fact>
    Public Sub EmptyBoxGivesTheErrorAndClearsBothLabels()
        ' A valid first check fills both labels, so blank labels afterwards show that the error
        ' cleared them.
        Dim form As EasyQuadratic.frmCheckDiscriminant = Check("1", "-3", "2")
        Using dialogs As New Dialogs()
            Check(form, "", "-3", "2")

            Assert.Equal({"Equation Cannot Be Solved: Maths Error: The variables entered are incorrect, therefore the program cannot produce an answer."}, dialogs.Shown)
        End Using
        Assert.Equal("", form.lblsolution.Text)
        Assert.Equal("", form.lblStatus.Text)
    End Sub
End Class
