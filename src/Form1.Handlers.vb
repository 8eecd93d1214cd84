' Event handlers and helper routines for a tabbed calculator form. It covers a keypad calculator
' with three memory slots, a unit converter, a fraction-to-decimal tool, shape perimeter, area and
' volume, a right-triangle solver, and simple and compound interest. Most Calc buttons follow the
' same path: a sanity routine returns False when a required text box is empty, which shows a
' MsgBox; otherwise the boxes are read as Decimal, the result is computed and written back into
' output boxes. All state lives in the controls: txtAnswer and txtPrev hold operands, lblType
' holds the chosen operator, and lblM1 to lblM3 hold the memories. Text is turned into numbers by
' implicit conversion, so non-numeric text raises InvalidCastException rather than showing a
' message.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts the feet value in txtToConvert to the unit named in cboTo. Metric targets go
    ''' through inches (×12) and centimetres (×2.54). For 10 feet this gives 120 inches, 304.8 cm,
    ''' 3048 mm, 3.048 m and 0.003048 km. Yards are 10/3 and miles are 10/5280. If cboTo text
    ''' matches no Case, txtConvAnswer keeps its old value.
    ''' </summary>
    Function do_cmd_length_feet()
        Dim converted As Decimal
        ' The implicit String-to-Decimal conversion throws InvalidCastException here if the text
        ' is not a number.
        Dim temp As Decimal = txtToConvert.Text

        Select Case cboTo.Text
            Case "Millimeters"
                ' Centimetres ×10 gives millimetres, so 1 foot becomes 304.8 mm.
                converted = temp * 12 * 2.54 * 10
                txtConvAnswer.Text = converted
            Case "Centimeters"
                converted = temp * 12 * 2.54
                txtConvAnswer.Text = converted
            Case "Meters"
                converted = temp * 12 * 2.54 / 100


                txtConvAnswer.Text = converted
            Case "Kilometers"
                converted = temp * 12 * 2.54 / 100 / 1000


                txtConvAnswer.Text = converted
            Case "Inches"
                converted = temp * 12
                txtConvAnswer.Text = converted
            Case "Feet"
                converted = temp
                txtConvAnswer.Text = converted
            Case "Yards"
                ' There are 3 feet to a yard, so 6 feet gives 2. Decimal division keeps about 28
                ' significant digits for values such as 10/3.
                converted = temp / 3

                txtConvAnswer.Text = converted
            Case "Miles"
                ' There are 5280 feet to a mile, so 5280 gives exactly 1.
                converted = temp / 5280

                txtConvAnswer.Text = converted
        End Select
    End Function
    ''' <summary>
    ''' Dispatches on cboType.Text. The strings must match the ones added in Form1_Load exactly; any
    ''' other text does nothing.
    ''' </summary>
    Function do_cmd_conv()
        'Begins the first conversion
        Select Case cboType.Text
            Case "Temperature"
                do_cmd_temp_con()
            Case "Weight"
                do_cmd_weight_con()
            Case "Length"
                do_cmd_length_con()
        End Select

    End Function
    ''' <summary>
    ''' Returns False when the numerator or denominator box is empty. do_cmd_frac_to_dec uses the
    ''' result to decide whether the calculation runs.
    ''' </summary>
    Function do_cmd_frac_to_dec_sane(ByVal sane As Boolean)
        If txtNum.Text = "" Or "0" Then
            'Converts the fraction to decimal, and checks for all neccesary values
            Return False

        End If
        ' Rejecting "0" here keeps num / denom in do_cmd_frac_to_dec_calc from dividing by zero.
        If txtDenom.Text = "" Or txtDenom.Text = "0" Then
            Return False

        End If
        Return True
    End Function
    ''' <summary>
    ''' Adds the whole-number box to num/denom as Decimal.
    ''' </summary>
    Function do_cmd_frac_to_dec_calc()
        Dim answer As Decimal
        Dim num As Decimal = txtNum.Text
        Dim denom As Decimal = txtDenom.Text
        If txtwhole.Text = "" Or "0" Then
            ' With no whole part only the fraction is shown, so 3 over 4 gives 0.75.
            answer = num / denom
            txtFracAnswer.Text = answer
        Else
            Dim wholevalue As Decimal = txtwhole.Text
            ' Whole 2 with 3 over 4 gives 2 + 0.75 = 2.75.
            answer = wholevalue + (num / denom)
            txtFracAnswer.Text = answer
        End If

    End Function
    ''' <summary>
    ''' The check runs first, so the calculation never converts an empty numerator or denominator.
    ''' </summary>
    Function do_cmd_frac_to_dec()
        Dim sane As Boolean = do_cmd_frac_to_dec_sane(0)
        If sane = False Then
            'Checks the sanity check, and then does the calculation to get the answer
            MsgBox("Please input all values")

        Else
            do_cmd_frac_to_dec_calc()

        End If

    End Function
    ''' <summary>
    ''' Length and width are required. An empty height selects the no-volume path, and a filled one
    ''' also computes volume.
    ''' </summary>
    Function do_cmd_square_calc_check()
        'The next few functions work with basic shapes, to find the perimeter, area, and volume
        Dim sane As Boolean
        Dim heightcheck As Boolean
        sane = do_cmd_square_sanity_check(0)
        If sane = False Then

            MsgBox("Please input all values")
        Else
            ' The height check returns False for an empty txtSHeight, which sends control to
            ' do_cmd_square_no_height.
            heightcheck = do_cmd_square_height_sanity_check(0)
            If heightcheck = False Then
                do_cmd_square_no_height()
            Else
                do_cmd_square_height()
            End If
        End If
    End Function
    Function do_cmd_square_sanity_check(ByVal sane As Boolean)
        'Adds the holder for the square, along with the sanity check
        If txtSLength.Text = "" Then


            Return False
        End If
        If txtSWidth.Text = "" Then


            Return False
        End If
        Return True
    End Function
    Function do_cmd_square_height_sanity_check(ByVal heightcheck As Boolean)
        If txtSHeight.Text = "" Or "0" Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Writes perimeter 2L+2W and area L×W; a 3 by 4 rectangle gives 14 and 12. Only txtSPerimeter
    ''' and txtSArea are written here.
    ''' </summary>
    Function do_cmd_square_no_height()
        'We need an alternative, for when height is not needed for the square (triangle)
        Dim perimeter As Decimal
        Dim area As Decimal
        Dim slength As Decimal = txtSLength.Text
        Dim swidth As Decimal = txtSWidth.Text
        perimeter = (slength * 2) + (swidth * 2)
        area = slength * swidth
        txtSPerimeter.Text = perimeter
        txtSArea.Text = area

    End Function
    ''' <summary>
    ''' Computes the same perimeter and area, plus volume L×W×H; 3, 4 and 5 give a volume of 60.
    ''' </summary>
    Function do_cmd_square_height()

        Dim area As Decimal
        Dim slength As Decimal = txtSLength.Text
        Dim swidth As Decimal = txtSWidth.Text
        Dim sheight As Decimal = txtSHeight.Text
        Dim perimeter As Decimal = (slength * 2) + (swidth * 2)
        area = slength * swidth
        Dim volume As Decimal = slength * swidth * sheight
        txtSVolume.Text = volume
        txtSPerimeter.Text = perimeter
        txtSArea.Text = area
    End Function
    ''' <summary>
    ''' Uses 3.14 for pi. A radius of 2 gives circumference 12.56 and area 12.56. The volume is 4/3
    ''' × 3.14 × 8 ≈ 33.49, the sphere formula.
    ''' </summary>
    Function do_cmd_circle_calc()

        Dim area As Decimal
        Dim perimeter As Decimal

        If txtCRadius.Text = "" Or "0" Then
            MsgBox("Please enter the Radius")
        Else
            'Circle Calc Group
            Dim cradius As Decimal = txtCRadius.Text
            'This is the perimeter, or for you geometry buffs, the Circumference
            perimeter = 2 * cradius * 3.14
            ' The ^ operator works in Double, and the result is converted back to Decimal on
            ' assignment.
            area = (cradius ^ 2) * 3.14
            Dim volume As Decimal = (cradius ^ 3) * 4 * 3.14 / 3
            txtCPerimeter.Text = perimeter
            txtCArea.Text = area
            txtCVolume.Text = volume
        End If

    End Function

    ''' <summary>
    ''' Area = base / 2 × height, so base 6 and height 4 give 12. Nothing is converted until the
    ''' sanity check passes.
    ''' </summary>
    Function do_cmd_triangle_calc_check()
        Dim sane As Boolean
        Dim area As Decimal
        Dim base As Decimal
        sane = do_cmd_triangle_sanity_check(0)
        If sane = False Then
            MsgBox("Please input all values")
        Else
            Dim height As Decimal = txtTHeight.Text
            base = txtTBase.Text

            area = base / 2 * height
            txtTArea.Text = area

        End If
    End Function
    Function do_cmd_triangle_sanity_check(ByVal sane As Boolean)
        If txtTHeight.Text = "" Or "0" Then
            Return False
        End If
        If txtTBase.Text = "" Or "0" Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Returns False unless all three pyramid dimensions are filled.
    ''' </summary>
    Function do_cmd_pyramid_sane(ByVal sane As Boolean)
        'Sanity check for cmd_pyramid
        If txtPLength.Text = "" Or "0" Then
            Return False
        End If
        If txtPWidth.Text = "" Or "0" Then
            Return False
        End If
        'Pyramid Group Again
        If txtPHeight.Text = "" Or "0" Then
            Return False
        End If
        Return True
    End Function
    Function do_cmd_pyramid_calc()
        'Now this formula does the Volume of the Pyramid, Just solve for one of 3 variables (Insert Variable Here) but you need 2 of the answers before you can use it. (Maybe Eventually you can input one of 3,so it can figure out the other two)
        Dim sane As Boolean
        Dim plength As Decimal
        Dim pwidth As Decimal
        Dim pheight As Decimal
        sane = do_cmd_pyramid_sane(0)
        If sane = False Then
            MsgBox("Please input all values")
        ElseIf sane = True Then
            'Next Pyramid Task
            plength = txtPLength.Text
            pwidth = txtPWidth.Text
            pheight = txtPHeight.Text
            ' Computes length × width × height / 3, so 3, 4 and 5 give 20.
            Dim volume As Decimal = (plength * pwidth * pheight) / 3
            txtPVolume.Text = volume

        End If
    End Function
    ''' <summary>
    ''' Returns False unless both radius and height are filled.
    ''' </summary>
    Function do_cmd_cone_sane(ByVal sane As Boolean)
        'Does the sanity Check
        If txtConeRadius.Text = "" Or "0" Then
            Return False
        End If
        If txtCONEHeight.Text = "" Or "0" Then
            Return False
        End If
        Return True
    End Function
    Function do_cmd_cone_calc()
        Dim sane As Boolean
        Dim coneheight As Decimal
        Dim coneradius As Decimal
        sane = do_cmd_cone_sane(0)
        If sane = False Then
            MsgBox("Please input all values")
        ElseIf sane = True Then
            'Cone Stuff
            coneradius = txtConeRadius.Text
            coneheight = txtCONEHeight.Text
            ' Computes 3.14 × r² × h / 3, so radius 3 and height 4 give 37.68.
            Dim volume As Decimal = ((coneradius ^ 2) * 3.14 * coneheight) / 3
            txtCONEVolume.Text = volume
        End If
    End Function
    'Pythag Theorem


    Function do_cmd_type_check(ByVal type As Integer)
        'This funk checks what value is given, and adds accorddingly
        Dim total As Integer

        ' Each box adds its own weight when filled (base 9, height 15, hypotenuse 20) and 2 when
        ' empty or 0, so every pair of filled boxes gives a different total for btnPyCalc_Click to
        ' branch on.
        If txtPyBase.Text = "" Or txtPyBase.Text = "0" Then
            total = total + 2
        Else
            total = total + 9
        End If

        If txtPyHeight.Text = "" Or txtPyHeight.Text = "0" Then
            total = total + 2
        Else
            total = total + 15
        End If
        If txtPyHypo.Text = "" Or txtPyHypo.Text = "0" Then
            total = total + 2
        Else
            total = total + 20
        End If
        'Given sums
        Return total
    End Function
    ''' <summary>
    ''' Returns False unless principal, rate and years are all filled. Button5 uses it as a gate.
    ''' </summary>
    Function do_cmd_interest_sanity_check(ByVal sane As Boolean)
        If txtIPrincipal.Text = "" Or "0" Then
            Return False
        End If
        If txtIRate.Text = "" Or "0" Then
            Return False
        End If
        If txtIYears.Text = "" Or "0" Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Does the same check for the compound-interest boxes. Button7 uses it.
    ''' </summary>
    Function do_cmd_cinterest_sanity_check(ByVal sane As Boolean)

        If txtCIprincipal.Text = "" Or "0" Then
            Return False
        End If
        If txtCIRate.Text = "" Or "0" Then
            Return False
        End If
        If txtCIYears.Text = "" Or "0" Then
            Return False
        End If
        Return True

    End Function
    ''' <summary>
    ''' Each digit button appends its character to txtAnswer as text. Nothing is parsed as a number
    ''' until a math check or square root reads it.
    ''' </summary>
    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        'This is all the basic Calculator Functions, it adds the numbers to text within the text box
        txtAnswer.Text = txtAnswer.Text & "3"

    End Sub

    Private Sub btn9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        txtAnswer.Text = txtAnswer.Text & "9"
    End Sub

    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        txtAnswer.Text = txtAnswer.Text & "1"
    End Sub

    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        txtAnswer.Text = txtAnswer.Text & "2"
    End Sub

    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        txtAnswer.Text = txtAnswer.Text & "4"
    End Sub

    Private Sub btn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        txtAnswer.Text = txtAnswer.Text & "5"
    End Sub

    Private Sub btn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        txtAnswer.Text = txtAnswer.Text & "6"
    End Sub

    Private Sub btn7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        txtAnswer.Text = txtAnswer.Text & "7"
    End Sub

    Private Sub btn8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        txtAnswer.Text = txtAnswer.Text & "8"
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        txtAnswer.Text = txtAnswer.Text & "0"
    End Sub

    ''' <summary>
    ''' Appends a decimal point the same way as the digits.
    ''' </summary>
    Private Sub cmdperiod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdperiod.Click
        txtAnswer.Text = txtAnswer.Text & "."
    End Sub

    ''' <summary>
    ''' Writes the operator symbol into lblType before calling do_cmd_math_check, so that call runs
    ''' with the new operator already in place.
    ''' </summary>
    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        lblType.Text = "+"
        do_cmd_math_check()
    End Sub
    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click
        lblType.Text = "-"
        do_cmd_math_check()

    End Sub

    Private Sub btnMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMultiply.Click
        lblType.Text = "*"
        do_cmd_math_check()
    End Sub
    Private Sub btnDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDivide.Click
        lblType.Text = "/"
        do_cmd_math_check()
    End Sub
    ''' <summary>
    ''' Leaves lblType as it is, so the last chosen operator stays in place for the check.
    ''' </summary>
    Private Sub btnEquals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        do_cmd_math_check()
    End Sub
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        do_cmd_clear()
    End Sub
    Private Sub btnCE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCE.Click
        do_cmd_semi_clear()
    End Sub
    ''' <summary>
    ''' If the slot is empty, it takes txtPrev's text as it stands. Otherwise both are added as
    ''' Decimal, so a stored 5 plus 3 gives 8. txtPrev and lblType are then blanked, which drops any
    ''' chosen operator.
    ''' </summary>
    Private Sub btnAddMem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMem1.Click
        'Sets Stuff to blank
        If lblM1.Text = "" Then
            lblM1.Text = txtPrev.Text
        Else
            Dim mem As Decimal
            mem = lblM1.Text
            Dim prev As Decimal
            prev = txtPrev.Text
            mem = mem + prev
            lblM1.Text = mem
        End If
        txtPrev.Text = ""
        lblType.Text = ""

    End Sub
    ''' <summary>
    ''' Recall moves the stored value into txtAnswer and empties the slot, so pressing it again puts
    ''' an empty string into txtAnswer.
    ''' </summary>
    Private Sub btnM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM1.Click
        txtAnswer.Text = lblM1.Text
        lblM1.Text = ""

    End Sub
    Private Sub btnClearM1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearM1.Click
        lblM1.Text = ""


    End Sub
    ''' <summary>
    ''' Works like slot 1 but stores into lblM2.
    ''' </summary>
    Private Sub btnAddMem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMem2.Click
        'Sets Stuff to blank
        If lblM2.Text = "" Then
            lblM2.Text = txtPrev.Text
        Else
            Dim mem As Decimal
            mem = lblM2.Text
            Dim prev As Decimal
            prev = txtPrev.Text
            mem = mem + prev
            lblM2.Text = mem
        End If
        txtPrev.Text = ""
        lblType.Text = ""

    End Sub
    ''' <summary>
    ''' Works like the slot 1 recall: it moves the value into txtAnswer and empties lblM2.
    ''' </summary>
    Private Sub btnM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM2.Click
        txtAnswer.Text = lblM2.Text
        lblM2.Text = ""

    End Sub
    Private Sub btnClearM2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearM2.Click
        lblM2.Text = ""


    End Sub
    ''' <summary>
    ''' Works like slot 1 but stores into lblM3.
    ''' </summary>
    Private Sub btnAddMem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMem3.Click
        'Sets Stuff to blank
        If lblM3.Text = "" Then
            lblM3.Text = txtPrev.Text
        Else
            Dim mem As Decimal
            mem = lblM3.Text
            Dim prev As Decimal
            prev = txtPrev.Text
            mem = mem + prev
            lblM3.Text = mem
        End If
        txtPrev.Text = ""
        lblType.Text = ""

    End Sub
    Private Sub btnM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM3.Click
        txtAnswer.Text = lblM3.Text
        lblM3.Text = ""

    End Sub
    Private Sub btnClearM3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearM3.Click
        lblM3.Text = ""

    End Sub
    'This is for the convert Group (lol)
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three strings must match the Case labels in cboType_SelectedIndexChanged and
        ' do_cmd_conv exactly.
        cboType.Items.Add("Temperature")
        cboType.Items.Add("Weight")
        cboType.Items.Add("Length")

    End Sub
    Private Sub cboType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboType.SelectedIndexChanged
        ' Both unit lists are cleared first, so anything the setup routine adds replaces the
        ' previous category's units instead of joining them.
        cboOrig.Items.Clear()
        cboTo.Items.Clear()

        Select Case cboType.Text
            Case "Temperature"
                do_cmd_temperature_setup()
            Case "Weight"
                do_cmd_weight_setup()
            Case "Length"
                do_cmd_length_setup()
        End Select


    End Sub
    ''' <summary>
    ''' do_cmd_conv runs only when do_cmd_sanity_check_conv returns True; otherwise a message is
    ''' shown.
    ''' </summary>
    Private Sub btnConvConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvConvert.Click

        Dim sane As Boolean
        sane = do_cmd_sanity_check_conv(0)
        If sane = False Then
            MsgBox("Please input all data")
        ElseIf sane = True Then
            do_cmd_conv()
        End If

    End Sub
    Private Sub lblUnitToConvertTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUnitToConvertTo.Click
    End Sub
    Private Sub btnSwap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwap.Click
        do_cmd_swap_conv()


    End Sub
    ''' <summary>
    ''' Clears only the value and the answer; the chosen category and units stay selected.
    ''' </summary>
    Private Sub btnConvClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvClear.Click
        txtToConvert.Text = ""
        txtConvAnswer.Text = ""
    End Sub

    Private Sub txtDenom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDenom.TextChanged

    End Sub

    Private Sub btnFracConv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFracConv.Click
        do_cmd_frac_to_dec()

    End Sub
    Private Sub btnSCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSCalc.Click
        do_cmd_square_calc_check()
    End Sub
    Private Sub btnSClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSClear.Click
        txtSLength.Text = ""
        txtSWidth.Text = ""
        txtSHeight.Text = ""
        txtSVolume.Text = ""
        txtSPerimeter.Text = ""
        txtSArea.Text = ""
    End Sub
    Private Sub btnCCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCCalc.Click
        do_cmd_circle_calc()
    End Sub
    Private Sub btnTClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTClear.Click
        txtTHeight.Text = ""
        txtTBase.Text = ""
        txtTArea.Text = ""

    End Sub
    Private Sub btnTCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTCalc.Click
        do_cmd_triangle_calc_check()
    End Sub
    Private Sub btnPClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPClear.Click
        txtPLength.Text = ""
        txtPWidth.Text = ""
        txtPHeight.Text = ""
        txtPVolume.Text = ""
    End Sub
    Private Sub btnPCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPCalc.Click
        do_cmd_pyramid_calc()

    End Sub
    ''' <summary>
    ''' Clears the cone inputs and result. Button1 below runs the cone calculation.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtConeRadius.Text = ""
        txtCONEHeight.Text = ""
        txtCONEVolume.Text = ""
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        do_cmd_cone_calc()

    End Sub
    ''' <summary>
    ''' Clears only the radius input box.
    ''' </summary>
    Private Sub btnCClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCClear.Click
        txtCRadius.Text = ""
    End Sub
    ''' <summary>
    ''' The type check's totals map to cases here. Base plus height is 9+15+2 = 26, height plus
    ''' hypotenuse is 2+15+20 = 37, base plus hypotenuse is 9+2+20 = 31, and all three filled is 44.
    ''' None or one filled gives 6, 13, 19 or 24, all below 26.
    ''' </summary>
    Private Sub btnPyCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPyCalc.Click
        'Pythag Stuff
        Dim type As Integer = do_cmd_type_check(0)
        'Error Checking
        If type < 26 Then
            MsgBox("Please input 2 out of 3 values")
        ElseIf type = 44 Then
            MsgBox("You need to leave one box blank")
        ElseIf type = 26 Then
            Dim pyheight As Decimal = txtPyHeight.Text
            Dim pybase As Decimal = txtPyBase.Text
            Dim pyhypo As Decimal
            ' Hypotenuse = √(height² + base²), so 3 and 4 give 5. Math.Sqrt returns a Double,
            ' which is stored as Decimal.
            pyhypo = Math.Sqrt(((pyheight ^ 2) + (pybase ^ 2)))
            txtPyHypo.Text = pyhypo
        ElseIf type = 37 Then
            Dim pybase As Decimal
            Dim pyheight As Decimal = txtPyHeight.Text
            Dim pyhypo As Decimal = txtPyHypo.Text
            ' The hypotenuse must be longer than the given side; otherwise Math.Sqrt gets a
            ' negative number and returns NaN, which Decimal cannot hold, so it is refused.
            If pyhypo < pyheight Then
                MsgBox("The hypotenuse must be longer than the height")
                Exit Sub
            End If
            ' Base = √(hypotenuse² − height²), so hypotenuse 5 and height 3 give 4.
            pybase = Math.Sqrt(((pyhypo ^ 2) - (pyheight ^ 2)))

            txtPyBase.Text = pybase

        ElseIf type = 31 Then
            Dim pybase As Decimal = txtPyBase.Text
            Dim pyhypo As Decimal = txtPyHypo.Text
            Dim pyheight As Decimal
            ' Equal base and hypotenuse pass this test and give a height of 0.
            If pyhypo < pybase Then
                MsgBox("The hypotenuse must be longer than the base")
                Exit Sub
            End If
            ' Hypotenuse 5 and base 4 give a height of 3.
            pyheight = Math.Sqrt(((pyhypo ^ 2) - (pybase ^ 2)))

            txtPyHeight.Text = pyheight
        End If
    End Sub
    Private Sub btnPyClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPyClear.Click
        txtPyBase.Text = ""
        txtPyHeight.Text = ""
        txtPyHypo.Text = ""
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If txtPrev.Text = "" Or "0" Then
            MsgBox("Please enter a number")
        Else
            ' Math.Sqrt takes a Double, so the text is converted implicitly. The result replaces
            ' the operand text, so 16 becomes 4.
            txtPrev.Text = Math.Sqrt(txtPrev.Text)
        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If txtAnswer.Text = "" Or "0" Then
            MsgBox("Please enter a number")
        Else

            ' Takes the square root of txtAnswer the same way, replacing the entry in place.
            txtAnswer.Text = Math.Sqrt(txtAnswer.Text)
        End If
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs)

    End Sub

    ''' <summary>
    ''' Simple interest is principal × (rate / 100) × years. 1000 at 5 for 3 years gives interest
    ''' 150 and a total of 1150.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sane As Boolean = do_cmd_interest_sanity_check(0)
        If sane = False Then
            MsgBox("Please input all values")
        Else
            Dim mainamount As Decimal
            Dim rate As Decimal
            Dim inttotal As Decimal
            Dim total As Decimal
            mainamount = txtIPrincipal.Text
            ' The rate box holds a percentage, so 5 becomes 0.05.
            rate = txtIRate.Text / 100
            Dim years As Decimal = txtIYears.Text
            inttotal = mainamount * rate * years
            total = inttotal + mainamount
            txtIInterest.Text = inttotal
            txtITotal.Text = total

        End If
    End Sub
    ''' <summary>
    ''' Resets every simple-interest box, both inputs and outputs.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        txtIPrincipal.Text = ""
        txtIRate.Text = ""
        txtIYears.Text = ""
        txtIInterest.Text = ""
        txtITotal.Text = ""

    End Sub

    ''' <summary>
    ''' Compounds once per year with principal × (1 + rate)^years. 1000 at 5 for 2 years gives
    ''' 1102.5.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim sane As Boolean = do_cmd_cinterest_sanity_check(0)
        If sane = False Then
            MsgBox("Please input all values")
        Else

            Dim rate As Decimal
            Dim amount As Decimal

            Dim mainamount As Decimal = txtCIprincipal.Text
            rate = txtCIRate.Text / 100
            Dim years As Decimal = txtCIYears.Text

            'Calculations

            amount = mainamount * ((1 + rate) ^ years)

            ' The box receives the whole amount, principal included, not just the interest earned.
            txtCIInterest.Text = amount

        End If
    End Sub

    ''' <summary>
    ''' Resets every compound-interest box.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        txtCIprincipal.Text = ""
        txtCIRate.Text = ""
        txtCIYears.Text = ""
        txtCIInterest.Text = ""

    End Sub

    Private Sub txtCIInterest_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCIInterest.TextChanged

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub
End Class
