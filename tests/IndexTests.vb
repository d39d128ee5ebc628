''' <summary>
''' The advanced calculator, index, opened as the program opens it; keys are pressed as a user
''' presses them and the display is read back.
''' </summary>
Public Class IndexTests
    ''' <summary>
    ''' Returns the default instance of index, which may already exist from an earlier test in the
    ''' same run. Only the display is emptied, so a pending operation or a stored memory can carry
    ''' over from that test.
    ''' </summary>
    Private Shared Function Aperto() As Project_Calculator.index
        Dim finestra = Forms.index
        finestra.Show()
        finestra.tuno.Text = ""
        Return finestra
    End Function

    ''' <summary>Types testo, presses tasto and returns the display.</summary>
    Private Shared Function Premi(ByVal f As Project_Calculator.index, ByVal testo As String, ByVal tasto As Button) As String
        ' The display is written directly rather than typed key by key, so any text, even an
        ' invalid one, reaches the key's handler; the value returned is whatever the key left in
        ' the display.
        f.tuno.Text = testo
        tasto.PerformClick()
        Return f.tuno.Text
    End Function

    ''' <summary>Types primo, presses operazione, types secondo, presses fine and returns the display.</summary>
    Private Shared Function Calcola(ByVal f As Project_Calculator.index, ByVal primo As String, ByVal operazione As Button, ByVal secondo As String, ByVal fine As Button) As String
        ' The first press leaves primo as the operand pending for operazione; the second writes
        ' secondo over the display and presses fine.
        Premi(f, primo, operazione)
        Return Premi(f, secondo, fine)
    End Function

    <Fact>
    Sub DigitKeysTypeIntoTheDisplay()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' The keys are pressed on an emptied display, and each adds its digit at the
                   ' end, so the text expected is the ten digits in the order pressed.
                   For Each tasto In {f.cuno, f.cdue, f.ctre, f.cquattro, f.ccinque, f.csei, f.csette, f.cotto, f.cnove, f.czero}
                       tasto.PerformClick()
                   Next
                   Assert.Equal("1234567890", f.tuno.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FourOperationsWithEqualsAndDecimalComma()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' 7 + 2 = 9, 7 - 2 = 5, 7 × 2 = 14 and 7 / 2 = 3.5; the window thread runs in
                   ' the invariant culture, so results come back with a point.
                   Assert.Equal("9", Calcola(f, "7", f.csomma, "2", f.cuguale))
                   Assert.Equal("5", Calcola(f, "7", f.cdifferenza, "2", f.cuguale))
                   Assert.Equal("14", Calcola(f, "7", f.cmoltiplicazione, "2", f.cuguale))
                   Assert.Equal("3.5", Calcola(f, "7", f.cdivisione, "2", f.cuguale))
                   ' Operands typed with a decimal comma are still read as decimals: 1.5 + 2.25 =
                   ' 3.75.
                   Assert.Equal("3.75", Calcola(f, "1,5", f.csomma, "2,25", f.cuguale))
               End Sub)
    End Sub

    <Fact>
    Sub KeyboardOperatorsPressTheirKeysAndAreNotTyped()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' Each pair holds an operator typed after 8 and the result expected after 2 and
                   ' "=": x and * both multiply to 16, and :, / and \ all divide to 4.
                   For Each caso In {({"+", "10"}), ({"-", "6"}), ({"x", "16"}), ({"*", "16"}), ({":", "4"}), ({"/", "4"}), ({"\", "4"})}
                       f.tuno.Text = "8"
                       ' A returned Chr(0) means the key press handler swallowed the character;
                       ' the emptied box shows that the operator took the first operand.
                       Assert.Equal(Chr(0), UI.Digita(f.tuno, caso(0)))
                       Assert.Equal("", f.tuno.Text)
                       f.tuno.Text = "2"
                       Assert.Equal(Chr(0), UI.Digita(f.tuno, "="c))
                       Assert.Equal(caso(1), f.tuno.Text)
                   Next
                   ' Typing % after 200 + 10 acts like the percent key: 10 per cent of 200 is
                   ' added, giving 220.
                   f.tuno.Text = "200"
                   UI.Digita(f.tuno, "+"c)
                   f.tuno.Text = "10"
                   UI.Digita(f.tuno, "%"c)
                   Assert.Equal("220", f.tuno.Text)
                   f.tuno.Text = "1"
                   ' A digit comes back unchanged, so the handler swallows only the operator
                   ' characters.
                   Assert.Equal("5"c, UI.Digita(f.tuno, "5"c))
               End Sub)
    End Sub

    <Fact>
    Sub PowerModGcdAndLcmFinishWithEquals()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' 2^10 = 1024 and 17 mod 5 = 2.
                   Assert.Equal("1024", Calcola(f, "2", f.cenne, "10", f.cuguale))
                   Assert.Equal("2", Calcola(f, "17", f.cresto, "5", f.cuguale))
                   ' gcd(12, 18) = 6 and lcm(4, 6) = 12; 8 and 9 have no common factor, so their
                   ' gcd is 1.
                   Assert.Equal("6", Calcola(f, "12", f.cmcd, "18", f.cuguale))
                   Assert.Equal("12", Calcola(f, "4", f.cmcm, "6", f.cuguale))
                   Assert.Equal("1", Calcola(f, "8", f.cmcd, "9", f.cuguale))
                   ' Refused at "=": a zero second operand for the lcm and a fractional exponent,
                   ' each with one message.
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Calcola(f, "4", f.cmcm, "0", f.cuguale)))
                   Assert.Equal({"Insert an integer value"}, UI.Messages(Sub() Calcola(f, "2", f.cenne, "0.5", f.cuguale)))
                   ' These three are refused at the operator key itself, before any second operand
                   ' is typed.
                   Assert.Equal({"Insert an integer value."}, UI.Messages(Sub() Premi(f, "2.5", f.cenne)))
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Premi(f, "2.5", f.cmcd)))
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Premi(f, "-4", f.cmcm)))
               End Sub)
    End Sub

    <Fact>
    Sub PercentActsOnThePendingOperation()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' The percentage is taken of the first operand, and then the pending operation
                   ' is applied with it. 10 per cent of 200 is 20, so +, -, × and / give 220, 180,
                   ' 4000 and 10; 10.5 per cent is 21, giving 221.
                   Assert.Equal("220", Calcola(f, "200", f.csomma, "10", f.cperc))
                   Assert.Equal("221", Calcola(f, "200", f.csomma, "10,5", f.cperc))
                   Assert.Equal("180", Calcola(f, "200", f.cdifferenza, "10", f.cperc))
                   Assert.Equal("4000", Calcola(f, "200", f.cmoltiplicazione, "10", f.cperc))
                   Assert.Equal("10", Calcola(f, "200", f.cdivisione, "10", f.cperc))
                   ' With the remainder operation pending, the percent key is refused with one
                   ' message.
                   Assert.Equal({"Operation not valid"}, UI.Messages(Sub() Calcola(f, "200", f.cresto, "10", f.cperc)))
               End Sub)
    End Sub

    <Fact>
    Sub OneOperandKeysAndReciprocalPressedTwice()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' One-operand keys act on the display at once: √16 = 4, 3² = 9, 2³ = 8. The
                   ' fraction keys divide by 2, 3, 5, 10, 100 and 1000.
                   Assert.Equal("4", Premi(f, "16", f.cradice))
                   Assert.Equal("9", Premi(f, "3", f.cquadrato))
                   Assert.Equal("8", Premi(f, "2", f.ccubo))
                   Assert.Equal("5", Premi(f, "10", f.cmezzi))
                   Assert.Equal("3", Premi(f, "9", f.cterzi))
                   Assert.Equal("2", Premi(f, "10", f.cquinti))
                   Assert.Equal("0.5", Premi(f, "5", f.cdecimi))
                   Assert.Equal("0.5", Premi(f, "50", f.ccentesimi))
                   Assert.Equal("0.5", Premi(f, "500", f.cmillesimi))
                   ' 1/4 = 0.25, and a second press of the reciprocal key turns it back into 4.
                   Assert.Equal("0.25", Premi(f, "4", f.cunosux))
                   f.cunosux.PerformClick()
                   Assert.Equal("4", f.tuno.Text)
                   ' A one-operand key on the second operand leaves the pending addition in place:
                   ' 5 + 3² = 14. Passing the display's own text writes it back unchanged before
                   ' "=".
                   Premi(f, "5", f.csomma)
                   Premi(f, "3", f.cquadrato)
                   Assert.Equal("14", Premi(f, f.tuno.Text, f.cuguale))
               End Sub)
    End Sub

    <Fact>
    Sub MemoriesStoreRecallAskAndClear()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' Memories are cleared first, because the reused window may keep values stored
                   ' by another test.
                   f.ccm.PerformClick()
                   Assert.Equal({"No value to insert."}, UI.Messages(Sub() f.cmr.PerformClick()))
                   ' Storing a value empties the display, as the returned empty text shows.
                   Assert.Equal("", Premi(f, "2,5", f.cm))
                   f.cmr.PerformClick()
                   Assert.Equal("2.5", f.tuno.Text)
                   ' With both memories set, recall asks which one to insert: Yes gives the first
                   ' memory, 2.5, and No gives the second, 7.5.
                   Premi(f, "7,5", f.cm2)
                   Assert.Equal({"Do you want to insert M ?"}, UI.Messages(Sub() f.cmr.PerformClick(), DialogResult.Yes))
                   Assert.Equal("2.5", f.tuno.Text)
                   UI.Messages(Sub() f.cmr.PerformClick(), DialogResult.No)
                   Assert.Equal("7.5", f.tuno.Text)
                   ' Clearing empties both memories, so recall is refused again.
                   f.ccm.PerformClick()
                   Assert.Equal({"No value to insert."}, UI.Messages(Sub() f.cmr.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub DivisorsFactorsAndPrimeTest()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' The divisors of 12 come as a comma-separated list, and its prime factors each
                   ' come after a space.
                   Assert.Equal("1, 2, 3, 4, 6, 12", Premi(f, "12", f.cdiv))
                   Assert.Equal(" 2 2 3", Premi(f, "12", f.cscomp))
                   Assert.Equal("Prime number", Premi(f, "7", f.canalisi))
                   Assert.Equal("Divisible number for 3", Premi(f, "9", f.canalisi))
                   Assert.Equal("Prime Number", Premi(f, "1", f.canalisi))
                   ' Negative, fractional and zero values are refused by the divisor and factor
                   ' keys.
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Premi(f, "-4", f.cdiv)))
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Premi(f, "2.5", f.cscomp)))
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() Premi(f, "0", f.cscomp)))
               End Sub)
    End Sub

    <Fact>
    Sub RadiansAndDegreesRefuseWhatIsNotAnAngle()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' Degrees to radians: 180° is π and 1.5° is 1.5·π/180 = π/120. Radians to
                   ' degrees: π is 180 and 0.5 rad is 0.5·180/π = 90/π. All are compared to 10
                   ' decimal places.
                   Assert.Equal(Math.PI, CDbl(Premi(f, "180", f.crad)), 10)
                   Assert.Equal(180, CDbl(Premi(f, Math.PI.ToString(), f.cangles)), 10)
                   Assert.Equal(Math.PI / 120, CDbl(Premi(f, "1,5", f.crad)), 10)
                   Assert.Equal(90 / Math.PI, CDbl(Premi(f, "0,5", f.cangles)), 10)
                   ' 400 is refused by the degree-to-radian key and 7 by the reverse key, each
                   ' with its own message.
                   Assert.Equal({"Error. The number is not an angle."}, UI.Messages(Sub() Premi(f, "400", f.crad)))
                   Assert.Equal({"Error. The angle must be inserted in radiants."}, UI.Messages(Sub() Premi(f, "7", f.cangles)))
               End Sub)
    End Sub

    <Fact>
    Sub TrigonometryLogAndShiftInverses()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' sin(π/6) = 0.5, cos(π/3) = 0.5 and tan(π/4) = 1. The log key takes the
                   ' natural logarithm, so ln(e) = 1; the "R" format writes e at full precision.
                   Assert.Equal(0.5, CDbl(Premi(f, (Math.PI / 6).ToString(), f.csin)), 10)
                   Assert.Equal(0.5, CDbl(Premi(f, (Math.PI / 3).ToString(), f.ccos)), 10)
                   Assert.Equal(1, CDbl(Premi(f, (Math.PI / 4).ToString(), f.ctan)), 10)
                   Assert.Equal(1, CDbl(Premi(f, Math.E.ToString("R"), f.clog)), 10)
                   ' Shift swaps the four keys to their inverses, as their captions show; a second
                   ' press swaps them back.
                   f.cshift.PerformClick()
                   Assert.Equal({"sin-1", "cos - 1", "tan-1", "log10"}, {f.csin.Text, f.ccos.Text, f.ctan.Text, f.clog.Text})
                   ' asin(0.5) = π/6, acos(1) = 0, atan(1) = π/4 and log10(100) = 2.
                   Assert.Equal(Math.PI / 6, CDbl(Premi(f, "0,5", f.csin)), 10)
                   Assert.Equal(0, CDbl(Premi(f, "1", f.ccos)), 10)
                   Assert.Equal(Math.PI / 4, CDbl(Premi(f, "1", f.ctan)), 10)
                   Assert.Equal("2", Premi(f, "100", f.clog))
                   f.cshift.PerformClick()
                   Assert.Equal({"sin", "cos", "tan", "log"}, {f.csin.Text, f.ccos.Text, f.ctan.Text, f.clog.Text})
                   Assert.Equal("0", Premi(f, "0", f.csin))
               End Sub)
    End Sub

    <Fact>
    Sub ConstantGoesIntoTheDisplay()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' A constant chosen from the menu replaces the display's content with its
                   ' value.
                   f.SpeedOfLightToolStripMenuItem.PerformClick()
                   Assert.Equal("299792458", f.tuno.Text)
                   f.PiToolStripMenuItem.PerformClick()
                   Assert.Equal(Math.PI, CDbl(f.tuno.Text), 10)
               End Sub)
    End Sub

    <Fact>
    Sub EmptyAndNonNumericDisplayAreRefused()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' An empty display is refused at an operator key and a non-numeric one at "=",
                   ' each with one message.
                   Assert.Equal({"Attention. The text case is empty. Please insert a value."}, UI.Messages(Sub() Premi(f, "", f.csomma)))
                   Assert.Equal({"The value in the text case is not valid. Please insert a valid value."}, UI.Messages(Sub() Premi(f, "abc", f.cuguale)))
               End Sub)
    End Sub

    <Fact>
    Sub SimpleCalculatorReplacesTheMainWindow()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' Choosing the simple calculator shows simple and disposes index; simple is
                   ' closed so that later tests don't find it open.
                   f.CalculatorToolStripMenuItem.PerformClick()
                   Assert.True(Forms.simple.Visible)
                   Assert.True(f.IsDisposed)
                   Forms.simple.Close()
               End Sub)
    End Sub

    <Fact>
    Sub TrayAndHelpMenusOpenTheirWindows()
        UI.Run(Sub()
                   Dim f = Aperto()
                   For Each voce In {f.VersionToolStripMenuItem, f.AboutToolStripMenuItem}
                       ' Each window is closed before the click, so the Visible check shows that
                       ' this click opened it. Two items lead to AboutForm and two to internet.
                       Forms.AboutForm.Close()
                       voce.PerformClick()
                       Assert.True(Forms.AboutForm.Visible)
                   Next
                   For Each voce In {f.SitoWebToolStripMenuItem, f.MarkAnErrorToolStripMenuItem}
                       Forms.internet.Close()
                       voce.PerformClick()
                       Assert.True(Forms.internet.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub ToolsItemsOpenTheirWindows()
        UI.Run(Sub()
                   Dim f = Aperto()
                   ' Each item is paired with a function, not a form, so the default instance is
                   ' read again at each use: a closed form is disposed, and the next read gives a
                   ' fresh one.
                   Dim voci As New Dictionary(Of ToolStripMenuItem, Func(Of Form)) From {
                       {f.LaboratorioDelleFrazioniToolStripMenuItem, Function() Forms.labo_fraz},
                       {f.LaboratoryOfTheEquationsToolStripMenuItem, Function() Forms.equazioni},
                       {f.LaboratoryOfTheAnglesToolStripMenuItem, Function() Forms.angles},
                       {f.DivisionToolStripMenuItem, Function() Forms.div2},
                       {f.AnalisiNumericaToolStripMenuItem, Function() Forms.analisi},
                       {f.DecomposeANumberToolStripMenuItem, Function() Forms.scomp},
                       {f.CronosToolStripMenuItem, Function() Forms.cronos},
                       {f.CountDownToolStripMenuItem, Function() Forms.rovescia}}
                   For Each voce In voci
                       ' The window is closed before the click so that only this click can make it
                       ' visible, and it is closed after so the next item starts from the same
                       ' state.
                       voce.Value.Invoke().Close()
                       voce.Key.PerformClick()
                       ' The item's caption is the assertion's message, so a failure names the
                       ' menu item.
                       Assert.True(voce.Value.Invoke().Visible, voce.Key.Text)
                       voce.Value.Invoke().Close()
                   Next
               End Sub)
    End Sub
End Class
