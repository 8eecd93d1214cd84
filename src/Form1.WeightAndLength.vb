Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Returns Nothing on every path; the result reaches the user only through txtConvAnswer.Text.
  ''' The source unit is fixed as grams and cboOrig is not read here.
  ''' </summary>
  Function do_cmd_weight_grams()
    'do changes for grams
    Dim varnum As Decimal
    ' Assigning the text to a Decimal converts it with the current culture's number format. Empty
    ' or non-numeric text throws InvalidCastException before anything is written, so txtConvAnswer
    ' keeps its old value.
    varnum = txtToConvert.Text()
    ' A target text that matches none of the Case labels leaves txtConvAnswer unchanged, so these
    ' labels must match the cboTo item text exactly.
    Select Case cboTo.Text()
      Case "Milligrams" 'change grams to milligrams
        ' A Dim inside a Case is scoped to that Case, so each branch declares its own Answer.
        Dim Answer As Decimal
        Answer = varnum * 1000
        txtConvAnswer.Text = Answer
      Case "Grams" ' Change grams to gram
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Kilograms" ' Change grams to kilogram
        Dim Answer As Decimal
        Answer = varnum / 1000
        txtConvAnswer.Text = Answer
      Case "Ounces" ' change grams to ounces
        Dim Answer As Decimal
        ' The Double product is narrowed back to Decimal on assignment, so this result carries
        ' Double precision rather than Decimal precision. 100 g gives 3.53 oz.
        Answer = varnum * 0.0353
        txtConvAnswer.Text = Answer
      Case "Pounds" ' change grams to pounds
        Dim Answer As Decimal
        ' Grams go to kilograms in Decimal first, then 2.2046 lb per kg is applied, so 500 g gives
        ' 1.1023 lb.
        Answer = varnum / 1000 * 2.2046
        txtConvAnswer.Text = Answer
      Case "Tons" ' change grams to tons
        Dim Answer As Decimal
        ' A ton here is 2000 lb, so 1000000 g is 2204.6 lb, which is 1.1023 tons.
        Answer = varnum / 1000 * 2.2046 / 2000
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_weight_kilograms()
    'do changes for kilograms
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Milligrams" 'change kilograms to milligrams
        Dim Answer As Decimal
        ' Stays in Decimal, so 1 kg gives exactly 1000000 mg. Inputs above about 7.9E22 overflow
        ' Decimal and throw OverflowException.
        Answer = varnum * 1000 * 1000
        txtConvAnswer.Text = Answer
      Case "Grams" ' Change kilograms to grams
        Dim Answer As Decimal
        Answer = varnum * 1000
        txtConvAnswer.Text = Answer
      Case "Kilograms" ' Change kilograms to kilogram
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Ounces" ' change kilograms to ounces
        Dim Answer As Decimal
        Answer = varnum * 1000 * 0.0353
        txtConvAnswer.Text = Answer
      Case "Pounds" ' change kilograms to pounds
        Dim Answer As Decimal
        Answer = varnum * 2.2046
        txtConvAnswer.Text = Answer
      Case "Tons" ' change kilograms to tons
        Dim Answer As Decimal
        ' 1000 kg gives 2204.6 lb, which is 1.1023 tons.
        Answer = varnum * 2.2046 / 2000
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_weight_ounces()
    'do changes for ounces
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Milligrams" 'change ounces to milligrams
        Dim Answer As Decimal
        ' 28.35 g per ounce, so 2 oz gives 56.7 g or 56700 mg.
        Answer = varnum * 28.35 * 1000
        txtConvAnswer.Text = Answer
      Case "Grams" ' Change ounces to grams
        Dim Answer As Decimal
        Answer = varnum * 28.35
        txtConvAnswer.Text = Answer
      Case "Ounces" ' Change ounces to ounce
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Kilograms" ' change ounces to kilograms
        Dim Answer As Decimal
        Answer = varnum * 28.35 / 1000
        txtConvAnswer.Text = Answer
      Case "Pounds" ' change ounces to pounds
        Dim Answer As Decimal
        ' Decimal division keeps up to 28 significant digits, so 1 oz gives 0.0625 lb.
        Answer = varnum / 16
        txtConvAnswer.Text = Answer
      Case "Tons" ' change ounces to tons
        Dim Answer As Decimal
        ' 32000 oz is 2000 lb, which is 1 ton.
        Answer = (varnum / 16) / 2000
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_weight_pounds()
    'do changes for pounds
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Milligrams" 'change pounds to milligrams
        Dim Answer As Decimal
        ' Milligrams use 453592.37 mg per pound, while Grams and Kilograms below use 0.4536 kg per
        ' pound, so 1 lb shows 453592.37 mg but 453.6 g.
        Answer = varnum * 453592.37
        txtConvAnswer.Text = Answer
      Case "Grams" ' Change pounds to grams
        Dim Answer As Decimal
        Answer = varnum * 0.4536 * 1000
        txtConvAnswer.Text = Answer
      Case "Kilograms" ' Change pounds to kilogram
        Dim Answer As Decimal
        Answer = varnum * 0.4536
        txtConvAnswer.Text = Answer
      Case "Ounces" ' change pounds to ounces
        Dim Answer As Decimal
        Answer = varnum * 16
        txtConvAnswer.Text = Answer
      Case "Pounds" ' change pounds to pounds
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Tons" ' change pounds to tons
        Dim Answer As Decimal
        Answer = varnum / 2000
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_weight_tons()
    'do changes for tons
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Milligrams" 'change tons to milligrams
        Dim Answer As Decimal
        ' 907184740 mg is 2000 lb at 453592.37 mg per pound. This case stays in Decimal, so inputs
        ' above about 8.7E19 throw OverflowException.
        Answer = varnum * 907184740
        txtConvAnswer.Text = Answer
      Case "Grams" ' Change tons to grams
        Dim Answer As Decimal
        ' The same 2000 lb ton scaled down, so 1 ton gives 907184.74 g or 907.18474 kg.
        Answer = varnum * 907184.74
        txtConvAnswer.Text = Answer
      Case "Kilograms" ' Change tons to kilograms
        Dim Answer As Decimal
        Answer = varnum * 907.18474
        txtConvAnswer.Text = Answer
      Case "Ounces" ' Change tons to ounces
        Dim Answer As Decimal
        ' 16 oz per pound times 2000 lb per ton, so 1 ton gives 32000 oz.
        Answer = varnum * 2000 * 16
        txtConvAnswer.Text = Answer
      Case "Pounds" ' Change tons to pounds
        Dim Answer As Decimal
        Answer = varnum * 2000
        txtConvAnswer.Text = Answer
      Case "Tons" ' Change tons to tons
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
    End Select
  End Function

  ''' <summary>
  ''' Picks the source-unit routine from cboOrig, and each routine then reads cboTo itself. An
  ''' unmatched cboOrig text calls nothing and leaves the previous answer showing.
  ''' </summary>
  Function do_cmd_length_con()
    Select Case cboOrig.Text()
      Case "Millimeters"
        do_cmd_length_millimeters()
      Case "Centimeters"
        do_cmd_length_centimeters()
      Case "Meters"
        do_cmd_length_meters()
      Case "Kilometers"
        do_cmd_length_kilometers()
      Case "Inches"
        do_cmd_length_inches()
      Case "Feet"
        do_cmd_length_feet()
      Case "Yards"
        do_cmd_length_yards()
      Case "Miles"
        do_cmd_length_miles()
    End Select
  End Function
  Function do_cmd_length_millimeters()
    'do changes for millimeters
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change millimeters to millimeters
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change millimeters to centimeters
        Dim Answer As Decimal
        Answer = varnum / 10
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change millimeters to meters
        Dim Answer As Decimal
        ' 10 mm per cm, then 100 cm per m, so 2500 mm gives 2.5 m.
        Answer = varnum / 10 / 100
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change millimeters to kilometers
        Dim Answer As Decimal
        Answer = varnum / 10 / 100 / 1000
        txtConvAnswer.Text = Answer
      Case "Inches" ' change millimeters to inches
        Dim Answer As Decimal
        ' The division by 10 runs in Decimal before the Double step. At 2.54 cm per inch, 254 mm
        ' gives 10 in.
        Answer = varnum / 10 / 2.54
        txtConvAnswer.Text = Answer
      Case "Feet" ' change millimeters to feet
        Dim Answer As Decimal
        Answer = varnum / 10 / 2.54 / 12.0
        txtConvAnswer.Text = Answer
      Case "Yards" ' change millimeters to yards
        Dim Answer As Decimal
        Answer = varnum / 10 / 2.54 / 12.0 / 3.0
        txtConvAnswer.Text = Answer
      Case "Miles" ' change millimeters to miles
        Dim Answer As Decimal
        ' Inches go to feet, then 5280 ft per mile applies, so 1609344 mm gives 1 mile.
        Answer = varnum / 10 / 2.54 / 12.0 / 5280.0
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_centimeters()
    'do changes for centimeters
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change centimeters to millimeters
        Dim Answer As Decimal
        Answer = varnum * 10
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change centimeters to centimeters
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change centimeters to meters
        Dim Answer As Decimal
        Answer = varnum / 100
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change centimeters to kilometers
        Dim Answer As Decimal
        Answer = varnum / 100 / 1000
        txtConvAnswer.Text = Answer
      Case "Inches" ' change centimeters to inches
        Dim Answer As Decimal
        Answer = varnum / 2.54
        txtConvAnswer.Text = Answer
      Case "Feet" ' change centimeters to feet
        Dim Answer As Decimal
        Answer = varnum / 2.54 / 12.0
        txtConvAnswer.Text = Answer
      Case "Yards" ' change centimeters to yards
        Dim Answer As Decimal
        Answer = varnum / 2.54 / 12.0 / 3.0
        txtConvAnswer.Text = Answer
      Case "Miles" ' change centimeters to miles
        Dim Answer As Decimal
        Answer = varnum / 2.54 / 12.0 / 5280.0
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_meters()
    'do changes for meters
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change meters to millimeters
        Dim Answer As Decimal
        Answer = varnum * 100 * 10
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change meters to centimeters
        Dim Answer As Decimal
        Answer = varnum * 100
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change meters to meters
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change meters to kilometers
        Dim Answer As Decimal
        Answer = varnum / 1000
        txtConvAnswer.Text = Answer
      Case "Inches" ' change meters to inches
        Dim Answer As Decimal
        ' Meters go to centimeters in Decimal before the inch chain, so 0.9144 m gives 36 in, 3 ft
        ' or 1 yd.
        Answer = varnum * 100 / 2.54
        txtConvAnswer.Text = Answer
      Case "Feet" ' change meters to feet
        Dim Answer As Decimal
        Answer = varnum * 100 / 2.54 / 12.0
        txtConvAnswer.Text = Answer
      Case "Yards" ' change meters to yards
        Dim Answer As Decimal
        Answer = varnum * 100 / 2.54 / 12.0 / 3.0
        txtConvAnswer.Text = Answer
      Case "Miles" ' change meters to miles
        Dim Answer As Decimal
        Answer = varnum * 100 / 2.54 / 12.0 / 5280.0
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_kilometers()
    'do changes for kilometers
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change kilometers to millimeters
        Dim Answer As Decimal
        ' 1 km gives 1000000 mm, computed entirely in Decimal.
        Answer = varnum * 1000 * 100 * 10
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change kilometers to centimeters
        Dim Answer As Decimal
        Answer = varnum * 1000 * 100
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change kilometers to meters
        Dim Answer As Decimal
        Answer = varnum * 1000
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change kilometers to kilometers
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Inches" ' change kilometers to inches
        Dim Answer As Decimal
        Answer = varnum * 1000 * 100 / 2.54
        txtConvAnswer.Text = Answer
      Case "Feet" ' change kilometers to feet
        Dim Answer As Decimal
        Answer = varnum * 1000 * 100 / 2.54 / 12.0
        txtConvAnswer.Text = Answer
      Case "Yards" ' change kilometers to yards
        Dim Answer As Decimal
        Answer = varnum * 1000 * 100 / 2.54 / 12.0 / 3.0
        txtConvAnswer.Text = Answer
      Case "Miles" ' change kilometers to miles
        Dim Answer As Decimal
        Answer = varnum * 1000 * 100 / 2.54 / 12.0 / 5280.0
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_inches()
    'do changes for inches
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change inches to millimeters
        Dim Answer As Decimal
        Answer = varnum * 2.54 * 10
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change inches to centimeters
        Dim Answer As Decimal
        Answer = varnum * 2.54
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change inches to meters
        Dim Answer As Decimal
        Answer = varnum * 2.54 / 100
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change inches to kilometers
        Dim Answer As Decimal
        Answer = varnum * 2.54 / 100 / 1000.0
        txtConvAnswer.Text = Answer
      Case "Inches" ' change inches to inches
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Feet" ' change inches to feet
        Dim Answer As Decimal
        Answer = varnum / 12
        txtConvAnswer.Text = Answer
      Case "Yards" ' change inches to yards
        Dim Answer As Decimal
        Answer = varnum / 12 / 3
        txtConvAnswer.Text = Answer
      Case "Miles" ' change inches to miles
        Dim Answer As Decimal
        ' Stays in Decimal, so 63360 in gives exactly 1 mile.
        Answer = varnum / 12 / 5280
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_yards()
    'do changes for yards
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change yards to millimeters
        Dim Answer As Decimal
        ' 1 yd is 36 in, so 1 yd gives 91.44 cm or 914.4 mm.
        Answer = varnum * 3 * 12 * 2.54 * 10.0
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change yards to centimeters
        Dim Answer As Decimal
        Answer = varnum * 3 * 12 * 2.54
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change yards to meters
        Dim Answer As Decimal
        Answer = varnum * 3 * 12 * 2.54 / 100
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change yards to kilometers
        Dim Answer As Decimal
        Answer = varnum * 3 * 12 * 2.54 / 100 / 1000.0
        txtConvAnswer.Text = Answer
      Case "Inches" ' change yards to inches
        Dim Answer As Decimal
        Answer = varnum * 3 * 12
        txtConvAnswer.Text = Answer
      Case "Feet" ' change yards to feet
        Dim Answer As Decimal
        Answer = varnum * 3
        txtConvAnswer.Text = Answer
      Case "Yards" ' change yards to yards
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
      Case "Miles" ' change yards to miles
        Dim Answer As Decimal
        ' 1760 yd per mile, so 3520 yd gives 2 miles.
        Answer = varnum / 1760
        txtConvAnswer.Text = Answer
    End Select
  End Function

  Function do_cmd_length_miles()
    'do changes for length miles
    Dim varnum As Decimal
    varnum = txtToConvert.Text()
    Select Case cboTo.Text()
      Case "Millimeters" 'change miles to millimeters
        Dim Answer As Decimal
        ' 63360 in per mile, so 1 mile gives 1609344 mm or 1609.344 m.
        Answer = varnum * 5280 * 12 * 2.54 * 10.0
        txtConvAnswer.Text = Answer
      Case "Centimeters" ' Change miles to centimeters
        Dim Answer As Decimal
        Answer = varnum * 5280 * 12 * 2.54
        txtConvAnswer.Text = Answer
      Case "Meters" ' Change miles to meters
        Dim Answer As Decimal
        Answer = varnum * 5280 * 12 * 2.54 / 100
        txtConvAnswer.Text = Answer
      Case "Kilometers" ' change miles to kilometers
        Dim Answer As Decimal
        Answer = varnum * 5280 * 12 * 2.54 / 100 / 1000.0
        txtConvAnswer.Text = Answer
      Case "Inches" ' change miles to inches
        Dim Answer As Decimal
        Answer = varnum * 5280 * 12
        txtConvAnswer.Text = Answer
      Case "Feet" ' change miles to feet
        Dim Answer As Decimal
        Answer = varnum * 5280
        txtConvAnswer.Text = Answer
      Case "Yards" ' change miles to yards
        Dim Answer As Decimal
        Answer = varnum * 1760
        txtConvAnswer.Text = Answer
      Case "Miles" ' change miles to miles
        Dim Answer As Decimal
        Answer = varnum
        txtConvAnswer.Text = Answer
    End Select
  End Function

End Class
