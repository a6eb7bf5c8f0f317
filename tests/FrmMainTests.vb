''' <summary>
''' xUnit tests that drive the main window through its text boxes and read the result labels,
''' relying on the form recalculating after every text change rather than on a button press. Each
''' test starts from the instance created in the constructor under German culture, so the expected
''' strings use a comma as the decimal separator. Dispose closes every open window afterwards, so
''' forms opened by one test, such as the E-series table, don't survive into the next. Several tests
''' use reflection to reach non-public members: the startup hook, the MainForm property and
''' OnKeyPress.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for every test, so each test gets its own untouched form.
    ''' </summary>
    Private ReadOnly form As frmMain

    Public Sub New()
        ' Mit deutscher Kultur ist das Komma das Dezimalzeichen, unabhängig von der Maschine.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        form = New frmMain()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first because closing a form removes it from OpenForms, which would
        ' otherwise change during the loop.
        For Each offen In Application.OpenForms.Cast(Of Form)().ToList()
            offen.Close()
        Next
    End Sub

    ''' <summary>
    ''' Values are paired with fields by index; surplus values throw, and missing values leave the
    ''' remaining fields unchanged.
    ''' </summary>
    Private Shared Sub Eingeben(felder As TextBox(), ParamArray werte As String())
        For i = 0 To werte.Length - 1
            felder(i).Text = werte(i)
        Next
    End Sub

    <Fact>
    Public Sub Programmstart_OeffnetDasHauptfensterMitAllenFeldern()
        Dim app As Object = New Global.Widerstandskombinationen.My.MyApplication()
        ' Runs the application's own startup step to get the form it would open, without starting
        ' a message loop.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim hauptfenster As Form = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        hauptfenster.Show()

        Assert.IsType(Of frmMain)(hauptfenster)
        Assert.Equal("Widerstandsnetzwerke", hauptfenster.Text)
        ' The 21 text boxes are the 5+5+5+6 inputs of the four groups; the 5 buttons are the four
        ' clear buttons plus btEReihen.
        Assert.Equal(21, hauptfenster.Controls.OfType(Of TextBox)().Count())
        Assert.Equal(5, hauptfenster.Controls.OfType(Of Button)().Count())
    End Sub

    <Fact>
    Public Sub Parallelschaltung_RechnetBeiJederEingabe()
        Eingeben({form.txtR1, form.txtR2}, "100", "100")
        ' 100 ∥ 100 = 1/(1/100 + 1/100) = 50, shown with three decimals; the empty fields R3 to R5
        ' don't block the result.
        Assert.Equal("50,000", form.lblRgP.Text)
    End Sub

    <Fact>
    Public Sub Parallelschaltung_NullLeerUndFehler()
        form.txtR1.Text = "100"
        form.txtR3.Text = "0"
        ' A zero resistor in parallel shorts the combination, shown as a plain "0" without
        ' decimals.
        Assert.Equal("0", form.lblRgP.Text)

        Eingeben({form.txtR1, form.txtR3}, "", "")
        Assert.Equal("", form.lblRgP.Text)

        form.txtR5.Text = ","
        ' A lone comma can't be parsed as a number, so the label shows ERROR.
        Assert.Equal("ERROR", form.lblRgP.Text)
    End Sub

    <Fact>
    Public Sub Reihenschaltung_SummiertAlleFuenf()
        Dim felder = {form.txtR6, form.txtR7, form.txtR8, form.txtR9, form.txtR10}
        Eingeben(felder, "100", "220", "330", "470", "680")
        ' 100+220+330+470+680 = 1800.
        Assert.Equal("1800,000", form.lblRgR.Text)

        ' Unlike the parallel group, a single empty field empties the series result.
        form.txtR8.Text = ""
        Assert.Equal("", form.lblRgR.Text)
    End Sub

    <Fact>
    Public Sub Netzwerk1_ParallelenPaareInReiheParallelZuR5()
        Eingeben({form.txtR11, form.txtR12, form.txtR13, form.txtR14, form.txtR15}, "4,7", "4,7", "10", "10", "20")
        ' 4,7∥4,7 = 2,35 and 10∥10 = 5, giving 7,35 in series; 7,35∥20 = 147/27,35 ≈ 5,3748, shown
        ' as 5,375.
        Assert.Equal("5,375", form.lblRgNW1.Text)
    End Sub

    <Fact>
    Public Sub Netzwerk1_NullSchliesstKurzUndLeerBleibtLeer()
        Eingeben({form.txtR11, form.txtR15}, "100", "0")
        Assert.Equal("0", form.lblRgNW1.Text)

        Eingeben({form.txtR11, form.txtR15}, "", "")
        Assert.Equal("", form.lblRgNW1.Text)
    End Sub

    <Fact>
    Public Sub Netzwerk2_R5ParallelZumZweigInReiheMitR6()
        Dim felder = {form.txtR16, form.txtR17, form.txtR18, form.txtR19, form.txtR20, form.txtR21}
        Eingeben(felder, "100", "200", "200", "100", "300", "50")
        ' 200 is 50 for R6 in series with 150, and 150 is 300∥300, so the branch beside R5 must
        ' come to 300 from the first four values.
        Assert.Equal("200,000", form.lblRgNW2.Text)

        form.txtR21.Text = ""
        Assert.Equal("", form.lblRgNW2.Text)
    End Sub

    <Fact>
    Public Sub LoeschKnoepfe_LeerenIhreGruppe()
        Dim gruppen = {
            ({form.txtR1, form.txtR2, form.txtR3, form.txtR4, form.txtR5}, form.lblRgP, form.btCp),
            ({form.txtR6, form.txtR7, form.txtR8, form.txtR9, form.txtR10}, form.lblRgR, form.btCr),
            ({form.txtR11, form.txtR12, form.txtR13, form.txtR14, form.txtR15}, form.lblRgNW1, form.btCNW1),
            ({form.txtR16, form.txtR17, form.txtR18, form.txtR19, form.txtR20, form.txtR21}, form.lblRgNW2, form.btCNW2)}
        For Each gruppe In gruppen
            For Each feld In gruppe.Item1
                feld.Text = "10"
            Next
            ' Checks that filled fields produce a result first, so an empty label afterwards
            ' proves the button cleared it.
            Assert.NotEqual("", gruppe.Item2.Text)

            gruppe.Item3.PerformClick()

            Assert.All(gruppe.Item1, Sub(feld) Assert.Equal("", feld.Text))
            Assert.Equal("", gruppe.Item2.Text)
        Next
    End Sub

    <Fact>
    Public Sub Eingabe_LaesstNurZiffernKommaUndRuecktasteDurch()
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each feld In form.Controls.OfType(Of TextBox)()
            ' Each character of the string is a test key: 0, 9, comma and backspace must pass; a,
            ' period and minus must be blocked.
            For Each taste In "09,a.-" & ControlChars.Back
                Dim e As New KeyPressEventArgs(taste)
                onKeyPress.Invoke(feld, {e})
                ' A blocked key is expected to come back as ChrW(0), an accepted one unchanged.
                Assert.Equal(If("09,".Contains(taste) OrElse taste = ControlChars.Back, taste, ChrW(0)), e.KeyChar)
            Next
        Next
    End Sub

    <Fact>
    Public Sub EReihen_ZeigtEinFensterUndNachDemSchliessenEinNeues()
        form.btEReihen.PerformClick()
        ' The second click must not open a second window, as Single() confirms.
        form.btEReihen.PerformClick()
        Dim erstes = Application.OpenForms.OfType(Of frmEReihen)().Single()
        Assert.True(erstes.Visible)

        erstes.Close()
        form.btEReihen.PerformClick()
        Assert.NotSame(erstes, Application.OpenForms.OfType(Of frmEReihen)().Single())
    End Sub

    <Fact>
    Public Sub EReihen_TabellenHaltenAlleWerteEinerDekade()
        Dim tabellen As New frmEReihen()
        tabellen.Show()
        ' Cells are read by series name, and empty cells are skipped because shorter series leave
        ' rows blank.
        Dim werte = Function(reihe As String) tabellen.dgvEReihen.Rows.Cast(Of DataGridViewRow)().
            Select(Function(zeile) zeile.Cells(reihe).Value).Where(Function(wert) wert IsNot Nothing).Cast(Of Double)().ToList()

        Assert.Equal({6, 12, 24, 48, 96, 192}, {"E6", "E12", "E24", "E48", "E96", "E192"}.Select(Function(reihe) werte(reihe).Count))
        ' Zero-based positions 10, 12 and 16 in E24.
        Assert.Equal({2.7, 3.3, 4.7}, {10, 12, 16}.Select(Function(i) werte("E24")(i)))
        Assert.Equal(9.2, werte("E192")(185))
    End Sub

End Class
