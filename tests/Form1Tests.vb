' Each test runs on its own STA thread, as Sub main runs the form, and shows Form1 only where
' the job needs it shown.
Public Class Form1Tests

    ''' <summary>
    ''' Names of the eleven coefficient boxes in the order Fill writes them, so the n-th
    ''' space-separated value of a Fill string lands in the n-th box named here.
    ''' </summary>
    Private Shared ReadOnly Coeficientes() As String = {"TextA", "TextB", "TextC", "TextD", "TextE", "TextF", "TextG", "TextH", "TextI", "TextJ", "TextConstante"}

    ''' <summary>
    ''' Runs body on a new thread in a single-threaded apartment and waits for it to finish, because
    ''' WinForms forms, timers and DoEvents need an STA thread. Any exception body raises, including
    ''' a failed assertion, is caught on that thread and rethrown here so the test fails instead of
    ''' losing it.
    ''' </summary>
    Private Shared Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim hilo As New Threading.Thread(Sub()
                                             Try
                                                 body()
                                             Catch ex As Exception
                                                 failure = ex
                                             End Try
                                         End Sub)
        ' The apartment state has to be set before Start; it cannot be changed once the thread
        ' runs.
        hilo.SetApartmentState(Threading.ApartmentState.STA)
        hilo.Start()
        hilo.Join()
        ' Passing failure as the inner exception keeps its original type and stack trace reachable
        ' from the failed test.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Shows a Form1 and answers the MsgBox that its Load opens.
    Private Shared Function Shown() As Form1
        ' Load opens a modal MsgBox, which blocks Show until it closes. This timer keeps ticking
        ' inside that box's message loop every 200 ms, closes any open form that is not a Form1,
        ' and then stops itself.
        Dim answer As New Timer With {.Interval = 200}
        AddHandler answer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        ' ToList takes a copy first, so closing a form during the
                                        ' loop does not change the collection being enumerated.
                                        If Not TypeOf box Is Form1 Then box.Close() : answer.Stop()
                                    Next
                                End Sub
        answer.Start()
        Dim form As New Form1()
        form.Show()
        ' Show has returned only after the box was answered, so the timer has done its job.
        answer.Dispose()
        ' Lets pending messages such as painting run before the caller starts asserting.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Looks only among the form's direct child controls. A missing name gives Nothing, which fails
    ''' later on use. A control of another type makes DirectCast throw InvalidCastException.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(ByVal form As Form1, ByVal name As String) As T
        Return DirectCast(form.Controls(name), T)
    End Function

    Private Shared Function Timer(ByVal form As Form1, ByVal name As String) As Timer
        ' The timers are read through a non-public instance property of the given name, because
        ' Form1 does not expose them.
        Return DirectCast(GetType(Form1).GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form), Timer)
    End Function

    ' Fills TextA to TextJ and TextConstante, in that order, and the range of X.
    Private Shared Sub Fill(ByVal form As Form1, ByVal valores As String, ByVal xini As Single, ByVal xfin As Single)
        ' valores needs at least eleven space-separated parts, or partes(n) throws
        ' IndexOutOfRangeException.
        Dim partes() As String = valores.Split(" "c)
        For n As Integer = 0 To Coeficientes.Length - 1
            Ctl(Of TextBox)(form, Coeficientes(n)).Text = partes(n)
        Next
        Ctl(Of TextBox)(form, "TxtXini").Text = xini.ToString()
        Ctl(Of TextBox)(form, "TxtXfin").Text = xfin.ToString()
    End Sub

    <Fact>
    Public Sub StartShowsTheButtonImagesAndFillsTheCoefficients()
        OnUi(Sub()
                 Using form As Form1 = Shown()
                     Assert.True(form.Visible)
                     For Each boton As String In {"BtnSalir", "BtnLimpiar", "BtnGraficar", "BtnGenCoef"}
                         Assert.Equal(4, Ctl(Of Button)(form, boton).ImageList.Images.Count)
                         Assert.NotNull(Ctl(Of Button)(form, boton).Image)
                     Next
                     For Each nombre As String In Coeficientes
                         Assert.NotEqual("", Ctl(Of TextBox)(form, nombre).Text)
                     Next
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub GenCoefFillsIntegersFromMinus2To19AndHidesTheTime()
        OnUi(Sub()
                 Using form As Form1 = Shown()
                     ' The label is forced visible first, so the assertion proves that the click
                     ' hid it rather than that it was already hidden.
                     Ctl(Of Label)(form, "LabelTIEMPO").Visible = True
                     Ctl(Of Button)(form, "BtnGenCoef").PerformClick()
                     Assert.False(Ctl(Of Label)(form, "LabelTIEMPO").Visible)
                     For Each nombre As String In Coeficientes
                         ' Integer.Parse throws on anything that is not a whole number, so a
                         ' fractional coefficient also fails the test.
                         Dim valor As Integer = Integer.Parse(Ctl(Of TextBox)(form, nombre).Text)
                         Assert.InRange(valor, -2, 19)
                     Next
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub GraficarShowsTheExtremesTheTimeAndStartsTheBlink()
        OnUi(Sub()
                 Using form As Form1 = Shown()
                     ' f(x) = x on 0..0.01: 100 steps of 0.0001.
                     Fill(form, "1 1 0 1 0 0 1 0 0 1 0", 0, 0.01)
                     ' A tick while the curve is drawn sees whether a click or an edit could get through.
                     Dim abiertos As New List(Of Boolean)
                     ' This 1 ms tick can only fire if drawing pumps messages while it runs. It
                     ' stops itself on its first tick, so it takes one sample at most.
                     Dim vigia As New Timer With {.Interval = 1}
                     AddHandler vigia.Tick, Sub()
                                                vigia.Stop()
                                                abiertos.Add(Ctl(Of Button)(form, "BtnGraficar").Enabled OrElse Ctl(Of TextBox)(form, "TextA").Enabled)
                                            End Sub
                     vigia.Start()
                     Ctl(Of Button)(form, "BtnGraficar").PerformClick()
                     vigia.Dispose()
                     ' {False} means exactly one tick ran, and at that moment both the button and
                     ' TextA were disabled. An empty list means drawing never let a message
                     ' through.
                     Assert.Equal({False}, abiertos)
                     ' After drawing, both controls are enabled again.
                     Assert.True(Ctl(Of Button)(form, "BtnGraficar").Enabled AndAlso Ctl(Of TextBox)(form, "TextA").Enabled)
                     Dim maximoY As String = Ctl(Of TextBox)(form, "TextBox1").Text
                     Dim minimoY As String = Ctl(Of TextBox)(form, "TextBox2").Text
                     Assert.StartsWith("MaximoY: ", maximoY)
                     Assert.StartsWith("MinimoY: ", minimoY)
                     ' Substring(9) drops the nine characters of "MaximoY: " or "MinimoY: ". For
                     ' f(x) = x on 0..0.01, the largest value 0.01 is at the end and the smallest
                     ' 0 is at the start, compared to four decimals.
                     Assert.Equal(0.01, CSng(maximoY.Substring(9)), 4)
                     Assert.Equal(0.0, CSng(minimoY.Substring(9)), 4)
                     Assert.True(Ctl(Of Label)(form, "LabelTIEMPO").Visible)
                     Assert.Matches("^Tempo :: \d+ Segundos\.$", Ctl(Of Label)(form, "LabelTIEMPO").Text)
                     Assert.True(Ctl(Of Button)(form, "BtnLimpiar").Enabled)
                     ' After drawing, GenCoef stays disabled while Timer1 runs and starts the
                     ' Label4 blink checked in the timer test.
                     Assert.False(Ctl(Of Button)(form, "BtnGenCoef").Enabled)
                     Assert.True(Timer(form, "Timer1").Enabled)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub MaximoAndMinimoFindTheExtremesOfXSquared()
        OnUi(Sub()
                 ' The form is never shown, so Load and its MsgBox do not run, and Maximo and
                 ' minimo work only from the filled text boxes.
                 Using form As New Form1()
                     ' f(x) = x^2 on -1..2: smallest 0 at x = 0, largest 4 at x = 2.
                     Fill(form, "1 2 0 1 0 0 1 0 0 1 0", -1, 2)
                     ' Three decimals leaves room for how finely the range is sampled.
                     Assert.Equal(4.0, form.Maximo(), 3)
                     Assert.Equal(0.0, form.minimo(), 3)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub LimparClearsTheResultsAndEnablesTheButtons()
        OnUi(Sub()
                 Using form As Form1 = Shown()
                     Ctl(Of TextBox)(form, "TextBox1").Text = "MaximoY: 1"
                     Ctl(Of TextBox)(form, "TextBox2").Text = "MinimoY: 0"
                     Ctl(Of ProgressBar)(form, "ProgressBar1").Value = 6
                     ' These buttons are disabled before the click, so the assertions show that
                     ' Limpiar turns them back on.
                     Ctl(Of Button)(form, "BtnGenCoef").Enabled = False
                     Ctl(Of Button)(form, "BtnSalir").Enabled = False
                     Ctl(Of Button)(form, "BtnLimpiar").PerformClick()
                     Assert.Equal("", Ctl(Of TextBox)(form, "TextBox1").Text)
                     Assert.Equal("", Ctl(Of TextBox)(form, "TextBox2").Text)
                     Assert.Equal(0, Ctl(Of ProgressBar)(form, "ProgressBar1").Value)
                     For Each boton As String In {"BtnGenCoef", "BtnLimpiar", "BtnSalir"}
                         Assert.True(Ctl(Of Button)(form, boton).Enabled)
                     Next
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub EncerrarClosesTheForm()
        OnUi(Sub()
                 ' There is no Using because the Salir click closes the form. Closing a form shown
                 ' modelessly disposes it, which IsDisposed confirms.
                 Dim form As Form1 = Shown()
                 Ctl(Of Button)(form, "BtnSalir").PerformClick()
                 Assert.True(form.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub TimersHandTheBlinkOfLabel4BackAndForth()
        OnUi(Sub()
                 Using form As Form1 = Shown()
                     ' OnTick is the protected method of the WinForms Timer that raises Tick.
                     ' Invoking it runs Form1's handler at once, without waiting for the interval.
                     Dim onTick As Reflection.MethodInfo = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                     Dim label4 As Label = Ctl(Of Label)(form, "Label4")
                     label4.Visible = True
                     ' One Timer1 tick hides Label4, stops Timer1 and starts Timer2. One Timer2
                     ' tick reverses all three, so the two timers alternate the blink.
                     onTick.Invoke(Timer(form, "Timer1"), {EventArgs.Empty})
                     Assert.False(label4.Visible)
                     Assert.False(Timer(form, "Timer1").Enabled)
                     Assert.True(Timer(form, "Timer2").Enabled)
                     onTick.Invoke(Timer(form, "Timer2"), {EventArgs.Empty})
                     Assert.True(label4.Visible)
                     Assert.False(Timer(form, "Timer2").Enabled)
                     Assert.True(Timer(form, "Timer1").Enabled)
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub NetFuncionAddsEveryTermAndThrowsOnTextThatIsNoNumber()
        OnUi(Sub()
                 Using form As New Form1()
                     ' 1*2^2 + 3*2^1 + 2*Cos(1*2^1) + 5*Sen(1*2^2) + 7
                     Fill(form, "1 2 3 1 2 1 1 5 1 2 7", 0, 0)
                     ' The coefficients read as A*x^B + C*x^D + E*Cos(F*x^G) + H*Sin(I*x^J) +
                     ' constant. At x = 2 that gives 4 + 6 + 2Cos(2) + 5Sin(4) + 7, checked to
                     ' five decimals.
                     Assert.Equal(4 + 6 + 2 * Math.Cos(2) + 5 * Math.Sin(4) + 7, form.NetFuncion(2), 5)
                     ' Text that is not a number in any coefficient box is expected to surface as
                     ' InvalidCastException, not to be read as zero.
                     Ctl(Of TextBox)(form, "TextH").Text = "abc"
                     Assert.Throws(Of InvalidCastException)(Function() form.NetFuncion(2))
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub ARangeWhoseEndIsNotAboveItsStartGivesFOfZero()
        OnUi(Sub()
                 Using form As New Form1()
                     ' f(x) = x^2 + 5, so f(0) = 5 while f(2) = 9.
                     Fill(form, "1 2 0 1 0 0 1 0 0 1 5", 2, 1)
                     ' For argument 1 and for -1 alike, the result is 5 = f(0), not f(2) = 9 or
                     ' f(1) = 6, so no point of the given range is evaluated.
                     Assert.Equal(5.0F, form.CalculateMaxAndMin(1))
                     Assert.Equal(5.0F, form.CalculateMaxAndMin(-1))
                 End Using
             End Sub)
    End Sub

End Class
