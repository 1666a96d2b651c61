''' <summary>
''' Solves A·x² + B·x + C = 0 with the quadratic formula, keeping inputs and results in fields.
''' Callers set A, B, C and the rounding through getcalculation, then call doequation and read the
''' results through the getters. dogui instead prompts for the values and shows both roots.
''' </summary>
Class pinQuadratic
    Private A As Double
    Private B As Double
    Private C As Double
    Private X1 As Double
    Private X2 As Double
    Private rootinside As Double
    Private root As Double
    Private below As Double
    Private digit As Integer


    Function reset()
        A = 0
        B = 0
        C = 0
        X1 = 0
        X2 = 0
        rootinside = 0
        root = 0
        below = 0
        digit = 0
    End Function

    Function getcalculation(ByVal Aeq As Decimal, ByVal Beq As Decimal, ByVal Ceq As Decimal, ByVal sigfig As Integer)
        A = Convert.ToDouble(Aeq)
        B = Convert.ToDouble(Beq)
        C = Convert.ToDouble(Ceq)
        digit = sigfig
    End Function
    Function doequation()
        'DOEQUATION
        rootinside = B * B - 4 * A * C
        root = Math.Sqrt(rootinside)
        below = 2 * A
        X1 = (-B + root) / below
        X2 = (-B - root) / below
        ' A digit of -1 leaves the roots unrounded; any other value goes to Math.Round as a count
        ' of decimal places.
        If digit = -1 Then
        Else
            X2 = Math.Round(X2, digit)
            X1 = Math.Round(X1, digit)
        End If
        X2 = X2.ToString
        X1 = X1.ToString
        Return 1
    End Function
    Function getX1()
        Return X1
    End Function
    Function getX2()
        Return X2
    End Function
    Function getroot()
        Return root
    End Function
    Function getrootinside()
        Return rootinside
    End Function
    Function getbelow()
        Return below
    End Function
    Function dogui()

        ' A blank or non-numeric reply fails the conversion to Double and jumps to the errors
        ' label.
        On Error GoTo errors
        A = InputBox("Enter A Number:", "CORE PROMPT")
        B = InputBox("Enter B Number:", "CORE PROMPT")
        C = InputBox("Enter C Number:", "CORE PROMPT")
        digit = InputBox("Enter amount of significant figures", "CORE PROMPT")
        doequation()
        MsgBox("X = " & X1)
        MsgBox("X = " & X2)
        Exit Function
errors:
        criticalmessage("No Number Returned: Please make sure you have entered to correct variables.", "No Number Returned")
    End Function
End Class
