' Holds the form's calculator and unit-conversion logic, all reading and writing its controls
' directly. The calculator keeps a running total in txtPrev, the number being typed in txtAnswer
' and the pending operator in lblType. do_cmd_math_check either moves the first entry into txtPrev
' or dispatches on lblType to one arithmetic routine, which writes the result back to txtPrev and
' clears the entry and operator. Conversions start from a setup routine that fills cboOrig and
' cboTo with unit names; then do_cmd_temp_con or do_cmd_weight_con picks a routine by cboOrig,
' which converts txtToConvert to the unit in cboTo and writes txtConvAnswer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'all of my functions, in one file. dont need them, just easier for me to read this way.

    'math
    Function do_cmd_swap_conv()
        ' Moves the last result into the input box so it can be converted again to another unit.
        txtToConvert.Text = txtConvAnswer.Text
        txtConvAnswer.Text = ""
    End Function
    Function do_cmd_math_check()

        If txtAnswer.Text = "" Then
            MsgBox("You need to input a number first")
            lblType.Text = ""
        End If

        ' With no running total yet, the entry becomes the first operand instead of being combined
        ' with anything.
        If txtPrev.Text = "" Then
            do_cmd_transfer()
            Exit Function
        End If

        do_cmd_math()

    End Function
    Function do_cmd_transfer()
        txtPrev.Text = txtAnswer.Text
        txtAnswer.Text = ""
    End Function
    Function do_cmd_math()
        ' An empty or unrecognised operator matches no case, so nothing is computed and the boxes
        ' stay as they are.
        Select Case Me.lblType.Text
            Case Is = "+"
                do_cmd_add()
            Case Is = "*"
                do_cmd_mult()
            Case Is = "/"
                do_cmd_div()
            Case Is = "-"
                do_cmd_minus()
        End Select

    End Function
    Function do_cmd_add()
        Dim z As Decimal 'answer
        Dim x As Decimal 'first var
        Dim y As Decimal 'second var

        ' CDec throws if either box holds text that isn't a number, so both must contain numbers
        ' before any arithmetic routine runs.
        x = CDec(Me.txtPrev.Text)
        y = CDec(Me.txtAnswer.Text)

        z = x + y

        ' The result replaces the running total so operations chain, e.g. total 5, entry 3 and "+"
        ' leave 8 in txtPrev with an empty entry and no operator.
        Me.txtPrev.Text = CStr(z)
        Me.txtAnswer.Text = ""
        lblType.Text = ""

    End Function
    Function do_cmd_mult()
        Dim z As Decimal 'answer
        Dim x As Decimal 'first var
        Dim y As Decimal 'second var

        x = CDec(Me.txtPrev.Text)
        y = CDec(Me.txtAnswer.Text)

        z = x * y

        Me.txtPrev.Text = CStr(z)
        Me.txtAnswer.Text = ""
        lblType.Text = ""
    End Function
    Function do_cmd_div()
        Dim z As Decimal 'answer
        Dim x As Decimal 'first var
        Dim y As Decimal 'second var

        x = CDec(Me.txtPrev.Text)
        y = CDec(Me.txtAnswer.Text)

        ' A zero divisor discards only the entry and operator; the running total in txtPrev is
        ' kept for the next attempt.
        If y = 0 Then
            MsgBox("Can't divide by 0")
            Me.txtAnswer.Text = ""
            lblType.Text = ""

        Else

            z = x / y

            Me.txtPrev.Text = CStr(z)
            Me.txtAnswer.Text = ""
            lblType.Text = ""
        End If
    End Function
    Function do_cmd_minus()
        Dim z As Decimal 'answer
        Dim x As Decimal 'first var
        Dim y As Decimal 'second var

        x = CDec(Me.txtPrev.Text)
        y = CDec(Me.txtAnswer.Text)

        z = x - y

        Me.txtPrev.Text = CStr(z)
        Me.txtAnswer.Text = ""
        lblType.Text = ""

    End Function
    Function do_cmd_clear()
        txtPrev.Text = ""
        txtAnswer.Text = ""
        lblType.Text = ""
    End Function
    Function do_cmd_semi_clear()
        ' Clears just the current entry, keeping the running total and pending operator.
        txtAnswer.Text = ""
    End Function

    'conversions
    Function do_cmd_temperature_setup()
        ' Items are appended without clearing, so calling a setup routine again adds the same
        ' names a second time; both lists get identical entries so any pair of units can be
        ' chosen.
        cboOrig.Items.Add("Celcius")
        cboOrig.Items.Add("Fahrenheit")
        cboOrig.Items.Add("Kelvin")

        cboTo.Items.Add("Celcius")
        cboTo.Items.Add("Fahrenheit")
        cboTo.Items.Add("Kelvin")
    End Function
    Function do_cmd_weight_setup()
        cboOrig.Items.Add("Milligrams")
        cboOrig.Items.Add("Grams")
        cboOrig.Items.Add("Kilograms")
        cboOrig.Items.Add("Ounces")
        cboOrig.Items.Add("Pounds")
        cboOrig.Items.Add("Tons")

        cboTo.Items.Add("Milligrams")
        cboTo.Items.Add("Grams")
        cboTo.Items.Add("Kilograms")
        cboTo.Items.Add("Ounces")
        cboTo.Items.Add("Pounds")
        cboTo.Items.Add("Tons")
    End Function
    Function do_cmd_length_setup()
        cboOrig.Items.Add("Millimeters")
        cboOrig.Items.Add("Centimeters")
        cboOrig.Items.Add("Meters")
        cboOrig.Items.Add("Kilometers")
        cboOrig.Items.Add("Inches")
        cboOrig.Items.Add("Feet")
        cboOrig.Items.Add("Yards")
        cboOrig.Items.Add("Miles")

        cboTo.Items.Add("Millimeters")
        cboTo.Items.Add("Centimeters")
        cboTo.Items.Add("Meters")
        cboTo.Items.Add("Kilometers")
        cboTo.Items.Add("Inches")
        cboTo.Items.Add("Feet")
        cboTo.Items.Add("Yards")
        cboTo.Items.Add("Miles")
    End Function
    Function do_cmd_sanity_check_conv(ByVal sane As Boolean)
        ' Returns False as soon as any of the input text, conversion type, source unit or target
        ' unit is empty, and True only when all four are filled.
        If txtToConvert.Text = "" Then
            Return (False)
        End If

        If cboType.Text = "" Then
            Return (False)
        End If

        If cboOrig.Text = "" Then
            Return (False)
        End If

        If cboTo.Text = "" Then
            Return (False)
        End If

        Return (True)

    End Function

    'temperature
    Function do_cmd_temp_con()
        ' The case strings must match the names added by do_cmd_temperature_setup exactly,
        ' spelling included, or no conversion runs.
        Select Case Me.cboOrig.Text

            Case Is = "Celcius"
                do_cmd_temp_celci()
            Case Is = "Fahrenheit"
                do_cmd_temp_fahren()
            Case Is = "Kelvin"
                do_cmd_temp_kelvin()

        End Select
    End Function
    Function do_cmd_temp_celci()
        Dim orig As Decimal 'original
        Dim temp As Decimal 'temp

        orig = CDec(Me.txtToConvert.Text)

        Select Case Me.cboTo.Text
            Case Is = "Celcius"
                temp = orig
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Fahrenheit"
                ' 1.8 is a Double literal, so the arithmetic runs in Double and is converted back
                ' to Decimal on assignment; e.g. 100 gives 100 * 1.8 + 32 = 212.
                temp = (orig * 1.8) + 32
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Kelvin"
                temp = orig + 273.15
                Me.txtConvAnswer.Text = CStr(temp)
        End Select

    End Function
    Function do_cmd_temp_fahren()
        Dim orig As Decimal 'original
        Dim temp As Decimal 'temp

        orig = CDec(Me.txtToConvert.Text)

        Select Case Me.cboTo.Text
            Case Is = "Celcius"
                ' Inverse of the Celsius-to-Fahrenheit formula, e.g. 212 gives (212 - 32) / 1.8 =
                ' 100.
                temp = (orig - 32) / 1.8
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Fahrenheit"
                temp = orig
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Kelvin"
                ' Goes through Celsius first, e.g. 32 gives 0 then 273.15.
                temp = ((orig - 32) / 1.8) + 273.15
                Me.txtConvAnswer.Text = CStr(temp)
        End Select
    End Function
    Function do_cmd_temp_kelvin()
        Dim orig As Decimal 'original
        Dim temp As Decimal 'temp

        orig = CDec(Me.txtToConvert.Text)

        Select Case Me.cboTo.Text
            Case Is = "Celcius"
                temp = orig - 273.15
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Fahrenheit"
                ' Goes through Celsius first, e.g. 300 gives 26.85, then 26.85 * 1.8 + 32 = 80.33.
                temp = ((orig - 273.15) * 1.8) + 32
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Kelvin"
                temp = orig
                Me.txtConvAnswer.Text = CStr(temp)
        End Select
    End Function

    'mass
    Function do_cmd_weight_con()
        ' Each case string must match a name added by do_cmd_weight_setup; any other value leaves
        ' txtConvAnswer unchanged.
        Select Case Me.cboOrig.Text

            Case Is = "Milligrams"
                do_cmd_weight_milligrams()
            Case Is = "Grams"
                do_cmd_weight_grams()
            Case Is = "Kilograms"
                do_cmd_weight_kilograms()
            Case Is = "Ounces"
                do_cmd_weight_ounces()
            Case Is = "Pounds"
                do_cmd_weight_pounds()
            Case Is = "Tons"
                do_cmd_weight_tons()
        End Select
    End Function
    Function do_cmd_weight_milligrams()
        Dim orig As Decimal 'original
        Dim temp As Decimal 'temp

        orig = CDec(Me.txtToConvert.Text)

        Select Case Me.cboTo.Text

            Case Is = "Milligrams"
                temp = orig
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Grams"
                ' Metric steps are factors of 1000, e.g. 1,000,000 mg gives 1000 g and 1 kg.
                temp = orig / 1000
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Kilograms"
                temp = (orig / 1000) / 1000
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Ounces"
                ' Converts to grams and applies 0.0353 ounces per gram, e.g. 1000 mg gives 0.0353.
                temp = ((orig / 1000) * 0.0353)
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Pounds"
                ' Converts to kilograms and applies 2.2046 pounds per kilogram, e.g. 1,000,000 mg
                ' gives 2.2046.
                temp = (((orig / 1000) / 1000) * 2.2046)
                Me.txtConvAnswer.Text = CStr(temp)
            Case Is = "Tons"
                ' Takes the pound value and divides by 2000 pounds per ton, e.g. 1,000,000 mg
                ' gives 0.0011023.
                temp = (((orig / 1000) / 1000) * 2.2046) / 2000
                Me.txtConvAnswer.Text = CStr(temp)
        End Select
    End Function

End Class
