''' <summary>
''' Works the Solve form through its calculate button, the Extend and More Detail links and the
''' detail form's export, checking the working text, the rounded roots, the error boxes and the
''' files written.
''' </summary>
Public Class QuadraticTests
    Inherits ProgramTest

    Private Shared Function Calculate(ByVal a As String, ByVal b As String, ByVal c As String, Optional ByVal figures As Integer = -1) As EasyQuadratic.frmMain
        Dim solve As New EasyQuadratic.frmMain()
        solve.Show()
        solve.txtA.Text = a
        solve.txtB.Text = b
        solve.txtC.Text = c
        solve.txtsigfig.Value = figures
        solve.cmdCalc.PerformClick()
        Return solve
    End Function

    <Fact>
    Public Sub CalculateShowsTheWorkingAndBothRoots()
        Dim solve As EasyQuadratic.frmMain = Calculate("1", "-3", "2")

        ' The working keeps B's sign as typed, so minus B with B = -3 prints as --3, and the
        ' discriminant 9-8 = 1 stays under the root.
        Assert.Equal("x1 = [--3+ sqrt of 1]/2", solve.lblx1.Text)
        Assert.Equal("x2 = [--3- sqrt of 1]/2", solve.lblx2.Text)
        Assert.Equal("Therefore, X = 2 or X = 1", solve.lblTherefore.Text)
    End Sub

    <Fact>
    Public Sub SignificantFiguresRoundTheRoots()
        ' The roots (-1±√5)/2 are 0.618… and -1.618…, and with 2 figures they read 0.62 and -1.62.
        Assert.Equal("Therefore, X = 0.62 or X = -1.62", Calculate("1", "1", "-1", 2).lblTherefore.Text)
    End Sub

    <Fact>
    Public Sub NoRealRootsGiveTheMathsError()
        Using dialogs As New Dialogs()
            ' 1+0x+1 gives a discriminant of 0-4 = -4, whose root is not a number, so the maths
            ' error is shown and Extend stays disabled.
            Dim solve As EasyQuadratic.frmMain = Calculate("1", "0", "1")

            Assert.Equal({"Variables Incorrect: Maths Error: The answer is not a number, therefore the variables are incorrect."}, dialogs.Shown)
            Assert.False(solve.cmdExtend.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub NonNumericBoxGivesTheSyntaxError()
        Using dialogs As New Dialogs()
            Calculate("x", "-3", "2")

            Assert.Equal({"Incorrect Syntax: You have not entered the correct variables for the quadratic equation."}, dialogs.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub ExtendAndDetailedWorkingShowTheCalculatedRoots()
        Dim solve As EasyQuadratic.frmMain = Calculate("1", "-3", "2")
        Using dialogs As New Dialogs()
            ' Extend repeats each root in a box of its own: X = 2, then X = 1.
            ClickLink(solve.cmdExtend)

            Assert.Equal({"Extended Answer: X = 2", "Extended Answer: X = 1"}, dialogs.Shown)
        End Using

        ClickLink(solve.cmdMoreDetail)
        Dim detail As EasyQuadratic.frmDetail = OpenForm(Of EasyQuadratic.frmDetail)()

        ' The substitution writes b² as (-3*-3) and 4ac as 4*1*2, then reduces them to 1 on the
        ' next line.
        Assert.Equal("x = --3+-sqroot of [(-3*-3)-4*1*2]/2*1", detail.lblsubstitute.Text)
        Assert.Equal("x = --3+-sqroot of 1/2", detail.lblinsidebelow.Text)
        Assert.Equal("2 = --3+sqroot of 1/2", detail.lblsolvedx1.Text)
        Assert.Equal("1 = --3-sqroot of 1/2", detail.lblsolvedx2.Text)
    End Sub

    <Fact>
    Public Sub ExportWritesTheMathFormatForCmfNamesAndTextOtherwise()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Try
            ClickLink(Calculate("1", "-3", "2").cmdMoreDetail)
            Dim detail As EasyQuadratic.frmDetail = OpenForm(Of EasyQuadratic.frmDetail)()
            ' Each export takes the next answer as its file name: the .cmf name first, then the
            ' .txt name.
            Using dialogs As New Dialogs(IO.Path.Combine(folder, "roots.cmf"), IO.Path.Combine(folder, "roots.txt"))
                detail.mnuExport.PerformClick()
                detail.mnuExport.PerformClick()
            End Using

            Dim math As String() = File.ReadAllLines(IO.Path.Combine(folder, "roots.cmf"))
            Dim text As String() = File.ReadAllLines(IO.Path.Combine(folder, "roots.txt"))
            ' A .cmf name gets this header line and a .txt name gets the Student Edition line, and
            ' the same four working lines follow in both files.
            Assert.Equal("721:9921:99103:8841:V1.3", math(0))
            Assert.Equal("This file was created using EasyQuadratic Student Edition", text(0))
            For Each lines As String() In {math, text}
                Assert.Equal({detail.lblsubstitute.Text, detail.lblinsidebelow.Text, detail.lblsolvedx1.Text, detail.lblsolvedx2.Text}, lines.Skip(1).Take(4))
            Next
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
