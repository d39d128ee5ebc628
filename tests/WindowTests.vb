''' <summary>
''' The tool windows, opened through their default instances as index's menus open them; boxes
''' are typed, buttons pressed and the results read back.
''' </summary>
Public Class WindowTests
    ''' <summary>
    ''' Shows the default instance passed in and returns it under its own type, so a test reaches
    ''' that window's controls without a cast.
    ''' </summary>
    Private Shared Function Aperto(Of T As Form)(ByVal finestra As T) As T
        finestra.Show()
        Return finestra
    End Function

    <Fact>
    Sub SimpleCalculatorOperationsScalingKeysAndBackToAdvanced()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.simple)
                   ' 5 + 3 = 8 with the button keys.
                   f.DisplayBox.Text = "5"
                   f.csomma.PerformClick()
                   f.DisplayBox.Text = "3"
                   f.cuguale.PerformClick()
                   Assert.Equal("8", f.DisplayBox.Text)
                   ' Pressing + after a result keeps 8 as the first operand. cdieci divides the
                   ' display by ten, so 2.5 becomes 0.25, and "=" then gives 8 + 0.25 = 8.25.
                   f.csomma.PerformClick()
                   f.DisplayBox.Text = "2,5"
                   f.cdieci.PerformClick()
                   Assert.Equal("0.25", f.DisplayBox.Text)
                   f.cuguale.PerformClick()
                   Assert.Equal("8.25", f.DisplayBox.Text)
                   ' Operators typed from the keyboard: 6 x 2 = 12, 6 \ 2 = 3 and 6 - 2 = 4.
                   For Each caso In {({"x", "12"}), ({"\", "3"}), ({"-", "4"})}
                       f.DisplayBox.Text = "6"
                       UI.Digita(f.DisplayBox, caso(0))
                       f.DisplayBox.Text = "2"
                       UI.Digita(f.DisplayBox, "="c)
                       Assert.Equal(caso(1), f.DisplayBox.Text)
                   Next
                   ' A non-numeric display is refused by the squaring key with one message.
                   Assert.Equal({"The value in the text case is not valid. Please insert an valid value."}, UI.Messages(Sub()
                                                                                                                            f.DisplayBox.Text = "x"
                                                                                                                            f.cquadrato.PerformClick()
                                                                                                                        End Sub))
                   ' Going back to the advanced calculator shows index and disposes simple; index
                   ' may be a new default instance if an earlier test disposed the last one.
                   f.AdvancedCalculatorToolStripMenuItem.PerformClick()
                   Assert.True(Forms.index.Visible)
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>Types the two fractions, chooses the operation, resolves, and returns the result.</summary>
    Private Shared Function Frazione(ByVal f As Project_Calculator.labo_fraz, ByVal operazione As RadioButton, ByVal ParamArray valori As String()) As String
        ' The first fraction goes in tuno over tdue and the second in ttre over tquattro. The
        ' result comes back as the numerator and denominator boxes joined by a slash.
        f.tuno.Text = valori(0)
        f.tdue.Text = valori(1)
        f.ttre.Text = valori(2)
        f.tquattro.Text = valori(3)
        operazione.Checked = True
        f.crisolvi.PerformClick()
        Return f.tris.Text & "/" & f.tris2.Text
    End Function

    <Fact>
    Sub FractionsOperationsSimplifyAndRefusals()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.labo_fraz)
                   ' Sums use a common denominator: 1/4 + 1/6 = 3/12 + 2/12 = 5/12. 1/5 + 2/5
                   ' keeps the shared 5 and gives 3/5. 3/4 - 1/6 = 9/12 - 2/12 = 7/12.
                   Assert.Equal("5/12", Frazione(f, f.rsomma, "1", "4", "1", "6"))
                   Assert.Equal("3/5", Frazione(f, f.rsomma, "1", "5", "2", "5"))
                   Assert.Equal("7/12", Frazione(f, f.rsottrazione, "3", "4", "1", "6"))
                   ' Products are not reduced: 2/3 × 3/4 = 6/12, which the simplify button then
                   ' turns into 1/2.
                   Assert.Equal("6/12", Frazione(f, f.rmoltiplicazione, "2", "3", "3", "4"))
                   f.csemplifica.PerformClick()
                   Assert.Equal("1/2", f.tris.Text & "/" & f.tris2.Text)
                   ' Division multiplies by the flipped second fraction: 1/2 ÷ 3/4 = 4/6. Then 1/4
                   ' - 3/4 = -2/4, and simplifying keeps the sign on the numerator, giving -1/2.
                   Assert.Equal("4/6", Frazione(f, f.rdivisione, "1", "2", "3", "4"))
                   Assert.Equal("-2/4", Frazione(f, f.rsottrazione, "1", "4", "3", "4"))
                   f.csemplifica.PerformClick()
                   Assert.Equal("-1/2", f.tris.Text & "/" & f.tris2.Text)
                   ' A zero denominator, a decimal numerator and an empty box are each refused
                   ' with one message.
                   Assert.Equal({"Attention. A denominator can't be 0. Please insert another value."},
                                UI.Messages(Sub() Frazione(f, f.rsomma, "1", "2", "1", "0")))
                   Assert.Equal({"Attention. The value inserted in one or more text case is not integer. Please insert also integer values."},
                                UI.Messages(Sub() Frazione(f, f.rsomma, "1.5", "2", "1", "3")))
                   Assert.Equal({"Attention. One o more of the text case are emplity. Insert a value."},
                                UI.Messages(Sub() Frazione(f, f.rsomma, "", "2", "1", "3")))
                   ' The menu item swaps this window for simplify and disposes the fractions
                   ' window.
                   f.OnlySimplificationToolStripMenuItem.PerformClick()
                   Assert.True(Forms.simplify.Visible)
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub SimplifyReducesAndRefusesZeroNegativeAndDecimal()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.simplify)
                   ' Writes the numerator and denominator and returns the messages shown by one
                   ' press, so an empty list means the pair was accepted.
                   Dim semplifica = Function(n As String, d As String) As List(Of String)
                                        f.tris.Text = n
                                        f.tris2.Text = d
                                        Return UI.Messages(Sub() f.csemplifica.PerformClick())
                                    End Function
                   ' 12/18 is reduced by their gcd, 6, to 2/3.
                   Assert.Empty(semplifica("12", "18"))
                   Assert.Equal("2/3", f.LRIS.Text & "/" & f.LRIS2.Text)
                   ' A zero numerator and a negative denominator get the same message.
                   Assert.Equal({"Attention: the program doesn't accept negative values"}, semplifica("0", "5"))
                   Assert.Equal({"Attention: the program doesn't accept negative values"}, semplifica("4", "-6"))
                   Assert.Equal({"You can't insert decimal values but only integer ones"}, semplifica("1.5", "3"))
                   Assert.Equal({"One or more of the two text cases doesn't contain a value"}, semplifica("", "3"))
                   ' The menu swaps back to the fractions window, which is then closed so that no
                   ' later test finds it already open.
                   f.LaboratoryOfTheFractionsToolStripMenuItem.PerformClick()
                   Assert.True(Forms.labo_fraz.Visible)
                   Assert.True(f.IsDisposed)
                   Forms.labo_fraz.Close()
               End Sub)
    End Sub

    <Fact>
    Sub EquationsRealRootsOneRootNoneAndRefusals()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.equazioni)
                   ' lris is emptied before each press, so the check after a refusal shows that a
                   ' refused equation writes nothing.
                   Dim risolvi = Function(a As String, b As String, c As String) As List(Of String)
                                     f.tuno.Text = a
                                     f.tdue.Text = b
                                     f.ttre.Text = c
                                     f.lris.Text = ""
                                     Return UI.Messages(Sub() f.Button1.PerformClick())
                                 End Function
                   ' For 1, -3, 2 the roots are (3 ± 1) / 2, that is 2 and 1.
                   Assert.Empty(risolvi("1", "-3", "2"))
                   Assert.Equal("x1 = 2" & vbNewLine & "x2 = 1", f.lris.Text)
                   ' 0.5, -1.5, 1 is the same equation halved: delta = 2.25 - 2 = 0.25, and the
                   ' roots are (1.5 ± 0.5) / 1, again 2 and 1.
                   risolvi("0,5", "-1,5", "1")
                   Assert.Equal("x1 = 2" & vbNewLine & "x2 = 1", f.lris.Text)
                   risolvi("1", "2", "1")
                   Assert.Equal("x = -1", f.lris.Text)
                   ' For 1, 0, 1 delta is -4, so there is no real root.
                   risolvi("1", "0", "1")
                   Assert.Equal("No real solution", f.lris.Text)
                   ' Each refusal brings one message: a = 0, an empty box and a letter.
                   Assert.Equal({"The first value can't be 0: the equation would not be of second degree"}, risolvi("0", "2", "1"))
                   Assert.Equal({"One or more text cases are empty. Please insert a value"}, risolvi("1", "", "1"))
                   Assert.Equal({"One or more text case don't contain a numerical value."}, risolvi("1", "b", "1"))
                   Assert.Equal("", f.lris.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AnglesSumCarriesDifferenceBorrowsAndChecks()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.angles)
                   ' The six numbers go, in order, into the degrees, minutes and seconds of the
                   ' first angle, then of the second.
                   Dim calcola = Function(testo As String) As List(Of String)
                                     Dim valori = testo.Split(" "c)
                                     Dim caselle = {f.FirstDegrees, f.FirstMinutes, f.FirstSeconds, f.tquattro, f.tcinque, f.SecondSeconds}
                                     For i = 0 To 5
                                         caselle(i).Text = valori(i)
                                     Next
                                     Return UI.Messages(Sub() f.Button1.PerformClick())
                                 End Function
                   ' Without an operation chosen, the press is refused.
                   Assert.Equal({"Please select an operation to execute."}, calcola("1 0 0 1 0 0"))
                   f.RadioButton1.Checked = True
                   ' Sum with carries: 40 + 30 = 70 seconds is 10, carrying 1; 50 + 20 + 1 = 71
                   ' minutes is 11, carrying 1; 10 + 5 + 1 = 16 degrees.
                   Assert.Empty(calcola("10 50 40 5 20 30"))
                   Assert.Equal("16 ° 11 ' 10 '' ", f.LRIS.Text)
                   f.RadioButton2.Checked = True
                   ' Difference with borrows: 5 - 10 seconds borrows a minute, giving 55; 0 - 0 -
                   ' 1 minutes borrows a degree, giving 59; 10 - 0 - 1 = 9 degrees.
                   calcola("10 0 5 0 0 10")
                   Assert.Equal("9 ° 59 ' 55 '' ", f.LRIS.Text)
                   ' A minute value of 60 and a decimal minute value are each refused.
                   Assert.Equal({"Some text cases contain a value > 59"}, calcola("10 60 0 1 0 0"))
                   Assert.Equal({"You can only insert integer values"}, calcola("10 1.5 0 1 0 0"))
                   ' The clear button empties all six boxes. The message on the next press shows
                   ' that it also drops the chosen operation.
                   f.Button2.PerformClick()
                   Assert.Equal("", f.FirstDegrees.Text & f.FirstMinutes.Text & f.FirstSeconds.Text & f.tquattro.Text & f.tcinque.Text & f.SecondSeconds.Text)
                   Assert.Equal({"Please select an operation to execute."}, calcola("1 0 0 1 0 0"))
               End Sub)
    End Sub

    <Fact>
    Sub LongDivisionStepByStepAndRefusals()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.div2)
                   ' Writes the dividend and divisor and returns the messages of one press.
                   Dim dividi = Function(a As String, b As String) As List(Of String)
                                    f.TUNO.Text = a
                                    f.tdue.Text = b
                                    Return UI.Messages(Sub() f.Button1.PerformClick())
                                End Function
                   ' Each step shows the product taken off, a dashed line, then the remainder with
                   ' the next digit brought down, after a space: for 125 : 5, 12 - 10 = 2 and 25 -
                   ' 25 = 0.
                   dividi("125", "5")
                   Assert.Equal(Join({"125  :  5 = 25", "10", "----", " 25", "25", "----", " 0"}, vbNewLine), f.lris.Text)
                   ' 100 : 7 = 14: 10 - 7 = 3, then 30 - 28 = 2, which is left as the remainder.
                   dividi("100", "7")
                   Assert.Equal(Join({"100  :  7 = 14", "7", "----", " 30", "28", "----", " 2"}, vbNewLine), f.lris.Text)
                   ' 9876 : 32 = 308: 98 - 96 = 2, which brings down 27. The zero digit of the
                   ' quotient adds no step of its own, so the next product is 8 × 32 = 256, and
                   ' 276 - 256 leaves 20.
                   dividi("9876", "32")
                   Assert.Equal(Join({"9876  :  32 = 308", "96", "----", " 27", "256", "----", " 20"}, vbNewLine), f.lris.Text)
                   ' A zero divisor and a decimal dividend are each refused.
                   Assert.Equal({"The values must be positive and > 0"}, dividi("100", "0"))
                   Assert.Equal({"Insert an integer value in the first box"}, dividi("2,5", "2"))
               End Sub)
    End Sub

    <Fact>
    Sub NumericalAnalysisOfIntegerDecimalNegativeAndOne()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.analisi)
                   ' Writes the number, presses the button and returns the whole analysis text.
                   Dim analizza = Function(n As String) As String
                                      f.InputTextBox.Text = n
                                      f.canalizza.PerformClick()
                                      Return f.ResultLabel.Text
                                  End Function
                   ' For 12 the trigonometric lines use 12° = π/15 radians, and the log line uses
                   ' the natural logarithm.
                   Assert.Equal(Join({"Analyzed number: 12", "Integer Number", "Positive Number", "Dividing of the number: 1, 2, 3, 4, 6, 12",
                                      "Type of the number:Divisible number for 2", "Decomposition to factors first:  2 2 3",
                                      "Sin: " & Math.Sin(Math.PI / 15), "Cos: " & Math.Cos(Math.PI / 15), "Tan: " & Math.Tan(Math.PI / 15), "Log: " & Math.Log(12)}, vbCrLf), analizza("12"))
                   ' For 5 the expected text has an empty line before the trigonometric lines, and
                   ' these take 5 itself as the angle.
                   Assert.Equal(Join({"Analyzed number: 5", "Integer Number", "Positive Number", "Dividing of the number: 1, 5",
                                      "Type of the number:prime number", "Decomposition to factors first:  5", "",
                                      "Sin: " & Math.Sin(5), "Cos: " & Math.Cos(5), "Tan: " & Math.Tan(5), "Log: " & Math.Log(5)}, vbCrLf), analizza("5"))
                   ' 30 read as 30° gives a sine of 0.5.
                   Assert.Contains(vbCrLf & "Sin: 0.5" & vbCrLf, analizza("30"))
                   ' For 400 a note that it is not an angle takes the place of the trigonometric
                   ' lines, followed by the logarithm.
                   Assert.EndsWith(vbCrLf & "The number is not an angle" & vbCrLf & "Log: " & Math.Log(400), analizza("400"))
                   ' A decimal or a negative number stops the analysis after the lines about its
                   ' kind and sign, each ending with a line break.
                   Assert.Equal("Analyzed number: 2.5" & vbCrLf & "Decimal Number" & vbCrLf, analizza("2,5"))
                   Assert.Equal("Analyzed number: -3" & vbCrLf & "Integer Number" & vbCrLf & "Negative Number" & vbCrLf, analizza("-3"))
                   ' 1 and a twenty-digit number both give only the refusal text.
                   Assert.Equal("Unable to do the analysis", analizza("1"))
                   Assert.Equal("Unable to do the analysis", analizza("10000000000000000000"))
                   ' A non-numeric box is refused with one message.
                   Assert.Equal({"The value of the text case is not valid. Please insert a numerical value."}, UI.Messages(Sub() analizza("x")))
               End Sub)
    End Sub

    <Fact>
    Sub DecomposeShowsTheFactorTableAndRefusesDecimals()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.scomp)
                   ' Each row holds the value left and the prime that divides it, down to 1: 12 /
                   ' 2 = 6, 6 / 2 = 3, 3 / 3 = 1.
                   f.tuno.Text = "12"
                   f.cscomponi.PerformClick()
                   Assert.Equal(Join({"12 | 2", "6 | 2", "3 | 3", "1"}, vbNewLine), f.lris.Text)
                   f.tuno.Text = "2.5"
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() f.cscomponi.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub StopwatchRunsStopsAndResets()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.cronos)
                   ' After 350 ms of pumped events, the stopped time must be non-zero and in
                   ' mm:ss.t form: minutes, seconds and tenths.
                   f.cstart.PerformClick()
                   UI.Pump(350)
                   f.cstop.PerformClick()
                   Dim fermo = f.ltempo.Text
                   Assert.Matches("^\d\d:\d\d\.\d$", fermo)
                   Assert.NotEqual("00:00.0", fermo)
                   ' Pumping 250 ms more must leave the label as it was, since Stop halted both
                   ' the stopwatch and its timer.
                   UI.Pump(250)
                   Assert.Equal(fermo, f.ltempo.Text)
                   ' Reset clears the elapsed time and redraws it as 00:00.0.
                   f.creset.PerformClick()
                   Assert.Equal("00:00.0", f.ltempo.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CountDownReachesZeroAndRefusesBadBoxes()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.rovescia)
                   ' 0 minutes and 1 second start the count at 1. The message comes from a later
                   ' timer tick, not from the click, so Messages keeps pumping for up to 3000 ms
                   ' to catch it.
                   f.tminuti.Text = "0"
                   f.tsecondi.Text = "1"
                   Assert.Equal({"The time is over."}, UI.Messages(Sub() f.cstart.PerformClick(), attesa:=3000))
                   Assert.Equal("00:00", f.ltempo.Text)
                   ' A letter, a negative value and an empty box are each refused, while the
                   ' minutes box still holds 0.
                   f.tsecondi.Text = "a"
                   Assert.Equal({"One or more text cases don't contain a numerical value."}, UI.Messages(Sub() f.cstart.PerformClick()))
                   f.tsecondi.Text = "-5"
                   Assert.Equal({"Insert an integer positive value"}, UI.Messages(Sub() f.cstart.PerformClick()))
                   f.tsecondi.Text = ""
                   Assert.Equal({"One or more text cases are empty. Please insert a value (0 is accepted)"}, UI.Messages(Sub() f.cstart.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Sub AboutLicenseAndNotesShowTheirTextAndExitCloses()
        UI.Run(Sub()
                   Dim f = Forms.index
                   f.Show()
                   ' Each case pairs a menu item with the caption expected and a function reading
                   ' that window's default instance. All three are typed as AboutForm, whose text
                   ' box and button clicense and notes inherit.
                   For Each caso In {Tuple.Create(f.AboutToolStripMenuItem, "About the Project Calculator", New Func(Of Project_Calculator.AboutForm)(Function() Forms.AboutForm)),
                                     Tuple.Create(f.LicenseToolStripMenuItem, "License", New Func(Of Project_Calculator.AboutForm)(Function() Forms.clicense)),
                                     Tuple.Create(f.ReleasesNotesToolStripMenuItem, "Releases Notes", New Func(Of Project_Calculator.AboutForm)(Function() Forms.notes))}
                       caso.Item1.PerformClick()
                       Dim finestra = caso.Item3.Invoke()
                       Assert.True(finestra.Visible)
                       Assert.Equal(caso.Item2, finestra.Text)
                       ' The text box must hold something, and the window's button must close and
                       ' dispose it.
                       Assert.NotEqual("", finestra.tuno.Text)
                       finestra.Button1.PerformClick()
                       Assert.True(finestra.IsDisposed)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub WebWindowGoesWithAnAddressIgnoresAnEmptyBoxAndExits()
        UI.Run(Sub()
                   Dim f = Aperto(Forms.internet)
                   ' The web window opens with its home address already in the box.
                   Assert.Equal("http://homepage.example", f.tsite.Text)
                   ' Neither a new address nor an empty box brings a message, and the box keeps
                   ' what was typed.
                   For Each indirizzo In {"http://other.example/", ""}
                       f.tsite.Text = indirizzo
                       Assert.Empty(UI.Messages(Sub() f.cgo.PerformClick()))
                       Assert.Equal(indirizzo, f.tsite.Text)
                   Next
                   ' Exit closes and disposes the web window.
                   f.ExitToolStripMenuItem.PerformClick()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub
End Class
