' WinForms wants one UI thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds its own Form1 inside Using, so the form is disposed at the end and no state
''' carries over. Controls are driven by setting Text and calling PerformClick, and the results are
''' read back from Text.
''' </summary>
Public Class Form1Tests

    ' A new Form1, shown as the program shows it, on the given tab.
    Private Function Open(ByVal tab As Func(Of Form1, TabPage)) As Form1
        Dim f As New Form1
        ' Showing the form before picking the tab matters. Button.PerformClick raises Click only
        ' when the button can be selected, and that needs it visible on a shown form and on the
        ' selected tab page.
        f.Show()
        ' The caller passes a selector rather than a page, because the page belongs to the form
        ' instance created just above.
        f.TabControl1.SelectedTab = tab(f)
        Return f
    End Function

    ' Presses the buttons in turn, as a user clicks them.
    Private Sub Press(ByVal ParamArray buttons As Button())
        ' Clicks happen in argument order, so the order of the arguments is the key sequence under
        ' test.
        For Each b As Button In buttons
            b.PerformClick()
        Next
    End Sub

    ' Runs the action, closing the message box that it opens; tells whether one opened.
    Private Function ShowsMessage(ByVal action As Action) As Boolean
        Dim shown As Boolean = False
        ' A WinForms timer with a Tick event fires on the UI thread. It ticks only while messages
        ' are pumped, which means during the action, for example while a modal dialog it opens is
        ' waiting.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' ToList snapshots OpenForms, so closing a form inside the loop
                               ' does not change the collection being enumerated.
                               For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' In a single-line If, both statements after the colon belong
                                   ' to Then. Any open form other than Form1 is flagged and then
                                   ' closed.
                                   If TypeOf box IsNot Form1 Then shown = True : box.Close()
                               Next
                           End Sub
        t.Start()
        action()
        ' Disposing stops the timer, so later tests get no stray ticks. If no other form was seen
        ' during the action, shown stays False.
        t.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub Starts_with_type_list_and_texts()
        Using f = Open(Function(x) x.Calculator)
            ' Equality is checked element by element, so both the item order and the item count
            ' must match.
            Assert.Equal({"Temperature", "Weight", "Length"}, f.cboType.Items.Cast(Of String))
            Assert.StartsWith("How to use the calculator:", f.Label35.Text)
            Assert.Contains("Sqrt2 the root of the total.", f.Label35.Text)
            Assert.StartsWith("Fury Calculator 2.0", f.Label37.Text)
            Assert.Contains("Interest: simple and compound interest.", f.Label37.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_keypad_and_arithmetic()
        Using f = Open(Function(x) x.Calculator)
            ' Pressing plus moves the typed 12 into txtPrev and empties the entry. Then 3 and
            ' equals give 12 + 3 = 15.
            Press(f.btn1, f.btn2, f.btnPlus)
            Assert.Equal("12", f.txtPrev.Text)
            Assert.Equal("", f.txtAnswer.Text)
            Press(f.btn3, f.btnEquals)
            Assert.Equal("15", f.txtPrev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_rules()
        Using f = Open(Function(x) x.Calculator)
            ' An operator pressed with a number typed applies the newly chosen operator.
            Press(f.btn1, f.btn2, f.btnPlus, f.btn3, f.btnMultiply)
            ' The pending plus is replaced by multiply, so the result is 12 × 3 = 36 rather than
            ' 12 + 3 = 15.
            Assert.Equal("36", f.txtPrev.Text)
            ' Dividing by 0 keeps the total and empties the entry.
            Press(f.btn0)
            Assert.True(ShowsMessage(Sub() f.btnDivide.PerformClick()))
            Assert.Equal("36", f.txtPrev.Text)
            Assert.Equal("", f.txtAnswer.Text)
            ' An empty entry is refused and the total stays.
            Assert.True(ShowsMessage(Sub() f.btnMinus.PerformClick()))
            Assert.Equal("36", f.txtPrev.Text)
            ' The refused minus does not set the operator label either.
            Assert.Equal("", f.lblType.Text)
            Press(f.btn6, f.cmdperiod, f.btn5, f.btnMinus)
            ' cmdperiod types the decimal point, giving 36 − 6.5 = 29.5.
            Assert.Equal("29.5", f.txtPrev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_clear_and_clear_entry()
        Using f = Open(Function(x) x.Calculator)
            ' CE clears only the typed 7. The total 4 and the pending "/" both stay.
            Press(f.btn4, f.btnDivide, f.btn7, f.btnCE)
            Assert.Equal("", f.txtAnswer.Text)
            Assert.Equal("4", f.txtPrev.Text)
            Assert.Equal("/", f.lblType.Text)
            ' C clears all three: the entry, the total and the operator label.
            Press(f.btn8, f.btnC)
            Assert.Equal("", f.txtAnswer.Text)
            Assert.Equal("", f.txtPrev.Text)
            Assert.Equal("", f.lblType.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_square_roots()
        Using f = Open(Function(x) x.Calculator)
            ' Button4 takes the root of the entry: 16 becomes 4.
            Press(f.btn1, f.btn6, f.Button4)
            Assert.Equal("4", f.txtAnswer.Text)
            ' After plus moves 4 into the total, Button3 takes the root of the total: 4 becomes 2.
            Press(f.btnPlus, f.Button3)
            Assert.Equal("2", f.txtPrev.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculator_memory_slot()
        Using f = Open(Function(x) x.Calculator)
            ' Adding to memory takes the total, not the entry. It empties txtPrev and adds to the
            ' slot: 2 + 5 = 7.
            Press(f.btn2, f.btnPlus, f.btnAddMem1)
            Assert.Equal("2", f.lblM1.Text)
            Assert.Equal("", f.txtPrev.Text)
            Press(f.btn5, f.btnPlus, f.btnAddMem1)
            Assert.Equal("7", f.lblM1.Text)
            ' Recall moves the 7 into the entry and empties the slot.
            Press(f.btnM1)
            Assert.Equal("7", f.txtAnswer.Text)
            Assert.Equal("", f.lblM1.Text)
            ' The recalled 7 becomes the total, is stored again, and is then cleared.
            Press(f.btnPlus, f.btnAddMem1, f.btnClearM1)
            Assert.Equal("", f.lblM1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Converter_type_fills_unit_lists_afresh()
        ' Setting the type's Text is enough to refill the unit lists.
        Using f = Open(Function(x) x.TabPage2)
            f.cboType.Text = "Temperature"
            Assert.Equal({"Celcius", "Fahrenheit", "Kelvin"}, f.cboOrig.Items.Cast(Of String))
            f.cboType.Text = "Weight"
            ' Six items and not nine means the Weight units replace the three temperature units
            ' instead of being appended to them.
            Assert.Equal(6, f.cboOrig.Items.Count)
            f.cboType.Text = "Length"
            Assert.Equal(8, f.cboOrig.Items.Count)
            Assert.Equal(f.cboOrig.Items.Cast(Of String), f.cboTo.Items.Cast(Of String))
            Assert.Equal("Miles", f.cboTo.Items(7))
        End Using
    End Sub

    ' Chooses the type and units, types the amount and clicks Convert; returns the answer.
    Private Function Convert(ByVal f As Form1, ByVal type As String, ByVal amount As String, ByVal fromUnit As String, ByVal toUnit As String) As String
        ' The type is set first so the unit lists hold the right names before the units are chosen
        ' from them. The amount is set last, just before the click.
        f.cboType.Text = type
        f.cboOrig.Text = fromUnit
        f.cboTo.Text = toUnit
        f.txtToConvert.Text = amount
        Press(f.btnConvConvert)
        Return f.txtConvAnswer.Text
    End Function

    <Fact>
    Public Sub Converter_temperature_and_clear()
        Using f = Open(Function(x) x.TabPage2)
            ' 100 × 9/5 + 32 = 212.
            Assert.Equal("212", Convert(f, "Temperature", "100", "Celcius", "Fahrenheit"))
            Press(f.btnConvClear)
            Assert.Equal("", f.txtToConvert.Text)
            Assert.Equal("", f.txtConvAnswer.Text)
            ' Clear empties both the amount and the answer but keeps the chosen units.
            Assert.Equal("Fahrenheit", f.cboTo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Converter_weight()
        Using f = Open(Function(x) x.TabPage2)
            ' 2 × 0.4536 = 0.9072.
            Assert.Equal("0.9072", Convert(f, "Weight", "2", "Pounds", "Kilograms"))
        End Using
    End Sub

    <Fact>
    Public Sub Converter_length()
        Using f = Open(Function(x) x.TabPage2)
            ' 10 × 0.3048 = 3.048. The second call reuses the same form and selects Length again.
            Assert.Equal("3.048", Convert(f, "Length", "10", "Feet", "Meters"))
            Assert.Equal("1.609344", Convert(f, "Length", "1", "Miles", "Kilometers"))
        End Using
    End Sub

    <Fact>
    Public Sub Converter_swap()
        Using f = Open(Function(x) x.TabPage2)
            ' 3 feet is 36 inches. Swap moves that answer into the input box and empties the
            ' answer.
            Convert(f, "Length", "3", "Feet", "Inches")
            Press(f.btnSwap)
            Assert.Equal("36", f.txtToConvert.Text)
            Assert.Equal("", f.txtConvAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Fraction_to_decimal()
        Using f = Open(Function(x) x.TabPage1)
            ' 1 + 3/4 = 1.75. With the whole-number box empty, 1/8 = 0.125, so an empty whole part
            ' counts as nothing added.
            f.txtwhole.Text = "1" : f.txtNum.Text = "3" : f.txtDenom.Text = "4"
            Press(f.btnFracConv)
            Assert.Equal("1.75", f.txtFracAnswer.Text)
            f.txtwhole.Text = "" : f.txtNum.Text = "1" : f.txtDenom.Text = "8"
            Press(f.btnFracConv)
            Assert.Equal("0.125", f.txtFracAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Fraction_refuses_zero_denominator_and_empty_numerator()
        Using f = Open(Function(x) x.TabPage1)
            f.txtNum.Text = "1" : f.txtDenom.Text = "0"
            ' The check is expected to return False for a zero denominator and for an empty
            ' numerator, and True once both are usable.
            Assert.False(f.do_cmd_frac_to_dec_sane(0))
            f.txtNum.Text = "" : f.txtDenom.Text = "2"
            Assert.False(f.do_cmd_frac_to_dec_sane(0))
            f.txtNum.Text = "1"
            Assert.True(f.do_cmd_frac_to_dec_sane(0))
        End Using
    End Sub

    <Fact>
    Public Sub Square_perimeter_area_volume_and_clear()
        Using f = Open(Function(x) x.Shapes)
            f.txtSLength.Text = "3" : f.txtSWidth.Text = "4"
            Press(f.btnSCalc)
            ' The perimeter is 2 × (3 + 4) = 14 and the area is 3 × 4 = 12. The volume stays blank
            ' until a height is given.
            Assert.Equal("14", f.txtSPerimeter.Text)
            Assert.Equal("12", f.txtSArea.Text)
            Assert.Equal("", f.txtSVolume.Text)
            f.txtSHeight.Text = "5"
            Press(f.btnSCalc)
            ' The volume is 3 × 4 × 5 = 60.
            Assert.Equal("60", f.txtSVolume.Text)
            Press(f.btnSClear)
            Assert.All({f.txtSLength, f.txtSWidth, f.txtSHeight, f.txtSPerimeter, f.txtSArea, f.txtSVolume}, Sub(t) Assert.Equal("", t.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Circle_and_sphere_and_clear()
        Using f = Open(Function(x) x.Shapes)
            f.txtCRadius.Text = "3"
            Press(f.btnCCalc)
            ' The results match pi taken as 3.14: 2 × 3.14 × 3 = 18.84, 3.14 × 9 = 28.26, and 4/3
            ' × 3.14 × 27 = 113.04.
            Assert.Equal("18.84", f.txtCPerimeter.Text)
            Assert.Equal("28.26", f.txtCArea.Text)
            Assert.Equal("113.04", f.txtCVolume.Text)
            Press(f.btnCClear)
            ' Circle clear empties only the radius and leaves the computed results in place.
            Assert.Equal("", f.txtCRadius.Text)
            Assert.Equal("18.84", f.txtCPerimeter.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Triangle_pyramid_and_cone_with_clear()
        Using f = Open(Function(x) x.Shapes)
            f.txtTBase.Text = "6" : f.txtTHeight.Text = "4"
            Press(f.btnTCalc)
            ' 6 × 4 / 2 = 12, and the pyramid is 3 × 4 × 5 / 3 = 20.
            Assert.Equal("12", f.txtTArea.Text)
            f.txtPLength.Text = "3" : f.txtPWidth.Text = "4" : f.txtPHeight.Text = "5"
            Press(f.btnPCalc)
            Assert.Equal("20", f.txtPVolume.Text)
            f.txtConeRadius.Text = "1" : f.txtCONEHeight.Text = "3"
            Press(f.Button1)
            ' Button1 computes the cone: 3.14 × 1² × 3 / 3 = 3.14. Button2 is the cone's clear.
            Assert.Equal("3.14", f.txtCONEVolume.Text)
            Press(f.btnTClear, f.btnPClear, f.Button2)
            Assert.All({f.txtTBase, f.txtTHeight, f.txtTArea, f.txtPLength, f.txtPWidth, f.txtPHeight, f.txtPVolume,
                        f.txtConeRadius, f.txtCONEHeight, f.txtCONEVolume}, Sub(t) Assert.Equal("", t.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Pythagorean_solves_each_side_and_clears()
        Using f = Open(Function(x) x.TabPage3)
            f.txtPyBase.Text = "4" : f.txtPyHeight.Text = "3"
            Press(f.btnPyCalc)
            ' The hypotenuse is √(16 + 9) = 5. Each later step solves the blank side from the two
            ' filled ones, reusing earlier results: √(25 − 16) = 3, then √(25 − 9) = 4.
            Assert.Equal("5", f.txtPyHypo.Text)
            f.txtPyBase.Text = "" : f.txtPyHeight.Text = "4"
            Press(f.btnPyCalc)
            Assert.Equal("3", f.txtPyBase.Text)
            f.txtPyHeight.Text = ""
            Press(f.btnPyCalc)
            Assert.Equal("4", f.txtPyHeight.Text)
            Press(f.btnPyClear)
            Assert.All({f.txtPyBase, f.txtPyHeight, f.txtPyHypo}, Sub(t) Assert.Equal("", t.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Pythagorean_refuses_fewer_than_two_or_all_three()
        Using f = Open(Function(x) x.TabPage3)
            ' With no side filled, or only the hypotenuse, the check is expected to return less
            ' than 26. With all three filled it is expected to return exactly 44.
            Assert.True(f.do_cmd_type_check(0) < 26)
            f.txtPyHypo.Text = "5"
            Assert.True(f.do_cmd_type_check(0) < 26)
            f.txtPyBase.Text = "3" : f.txtPyHeight.Text = "4"
            Assert.Equal(44, f.do_cmd_type_check(0))
            ' A hypotenuse shorter than the given side is refused, and the missing side stays blank.
            f.txtPyBase.Text = "" : f.txtPyHypo.Text = "3"
            Assert.True(ShowsMessage(Sub() f.btnPyCalc.PerformClick()))
            Assert.Equal("", f.txtPyBase.Text)
            ' The same holds with a base of 4 and a hypotenuse of 3.
            f.txtPyBase.Text = "4" : f.txtPyHeight.Text = ""
            Assert.True(ShowsMessage(Sub() f.btnPyCalc.PerformClick()))
            Assert.Equal("", f.txtPyHeight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Simple_interest_and_clear()
        Using f = Open(Function(x) x.TabPage4)
            f.txtIPrincipal.Text = "1000" : f.txtIRate.Text = "5" : f.txtIYears.Text = "2"
            Press(f.Button5)
            ' 1000 × 5% × 2 = 100 of interest, for a total of 1100, both shown to two decimals.
            Assert.Equal("100.00", f.txtIInterest.Text)
            Assert.Equal("1100.00", f.txtITotal.Text)
            Press(f.Button6)
            Assert.All({f.txtIPrincipal, f.txtIRate, f.txtIYears, f.txtIInterest, f.txtITotal}, Sub(t) Assert.Equal("", t.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Compound_interest_and_clear()
        Using f = Open(Function(x) x.TabPage4)
            f.txtCIprincipal.Text = "1000" : f.txtCIRate.Text = "5" : f.txtCIYears.Text = "2"
            Press(f.Button7)
            ' 1000 × 1.05² = 1102.5. This box holds the grown amount, not just the interest, and
            ' is not padded to two decimals.
            Assert.Equal("1102.5", f.txtCIInterest.Text)
            Press(f.Button8)
            ' Clear empties the three inputs and the result.
            Assert.All({f.txtCIprincipal, f.txtCIRate, f.txtCIYears, f.txtCIInterest}, Sub(t) Assert.Equal("", t.Text))
        End Using
    End Sub

End Class
