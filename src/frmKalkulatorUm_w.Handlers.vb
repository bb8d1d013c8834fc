' Event handlers for a pay calculator form. Most option changes read the gross amount from
' txtBrutto into WpisanaKwota and call BruttoToNetto only when that text is numeric. The
' net-to-gross button works the other way round: it searches for a gross amount by repeatedly
' changing Brutto and recalculating until KwotaDoWypłaty matches the requested net. Form-level
' state such as WpisanaKwota, Brutto, SumaDoLimitu, Stawka and Zaznaczony is shared between the
' handlers. When a handler sets a Checked property in code, WinForms raises that control's own
' handler, so one change can start a chain of other handlers.
Option Explicit On
Option Infer Off

Partial Public Class frmKalkulatorUmów
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the gross amount by trial. It starts from zero gross, moves Brutto toward the
    ''' requested net in decimal steps, and recalculates after every step. It runs at most three
    ''' phases of 200 steps each. The first two phases require a match within 0.001 and the last
    ''' accepts a match within 0.05.
    ''' </summary>
    Private Sub btnNettoToBrutto_Click(sender As System.Object, e As System.EventArgs) Handles btnNettoToBrutto.Click
        ' Counts steps across all three phases. The 200, 400 and 600 thresholds below are totals
        ' of this counter, not counts within one phase.
        Dim ilość As Integer = 0                                                ' zmienna sprawdzajaca ilość obiegów pętli

        WpisanaKwota = InputBox("Podaj kwotę wynagrodzenia netto:", "Wynagrodzenie netto")

        ' A cancelled or blank InputBox returns an empty string. That becomes a target net of 0,
        ' which passes the range check.
        If (WpisanaKwota = "") Then
            WpisanaKwota = "0"
        End If

        ' Any numeric text from 0 to below 200000 is accepted as the target net.
        If (IsNumeric(WpisanaKwota) AndAlso CDbl(WpisanaKwota) >= 0 AndAlso CDbl(WpisanaKwota) < 200000) Then
            KwotaOczekiwana = CDbl(WpisanaKwota)                                ' przekonwertowanie tekstu na wartość liczbową
            ' Sets the gross text to zero before the first BruttoToNetto call, so the search
            ' starts from a zero gross in the text box.
            txtBrutto.Text = "0"
            BruttoToNetto()

            ' Leaves the loop only when the target lies strictly inside the band from
            ' KwotaDoWypłaty minus 0.001 to KwotaDoWypłaty plus 0.001.
            While Not (KwotaOczekiwana > KwotaDoWypłaty - 0.001 And KwotaOczekiwana < KwotaDoWypłaty + 0.001)

                ' przedział naturalny, wartośc jedności mikro
                If (ilość < 200) Then

                    If (KwotaOczekiwana > KwotaDoWypłaty) Then
                        ' The step size shrinks with the gap. For example, a target 3500.40 above
                        ' the current net takes the over-1000 branch and adds 1000 to Brutto. A
                        ' gap of 0.5 falls through to the 0.01 step.
                        If (KwotaOczekiwana - KwotaDoWypłaty > 10000) Then
                            Brutto += 10000
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1000) Then
                            Brutto += 1000
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 100) Then
                            Brutto += 100
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 10) Then
                            Brutto += 10
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1) Then
                            Brutto += 1
                            txtBrutto.Text = CStr(Brutto)
                        Else
                            ' The smallest step is 0.01. If no 0.01 step brings the net within
                            ' 0.001, the search keeps moving until the step limit ends the phase.
                            Brutto += 0.01
                            txtBrutto.Text = CStr(Brutto)
                        End If
                    Else
                        If (KwotaDoWypłaty - KwotaOczekiwana > 10000) Then
                            Brutto -= 10000
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1000) Then
                            Brutto -= 1000
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 100) Then
                            Brutto -= 100
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 10) Then
                            Brutto -= 10
                            txtBrutto.Text = CStr(Brutto)
                        ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1) Then
                            Brutto -= 1
                            txtBrutto.Text = CStr(Brutto)
                        Else
                            Brutto -= 0.01
                            txtBrutto.Text = CStr(Brutto)
                        End If
                    End If

                    ' Each step writes the new gross to txtBrutto before this recalculation, and
                    ' the next pass compares KwotaDoWypłaty with the target again.
                    BruttoToNetto()
                    ilość += 1
                Else
                    ' On reaching 200 steps, Brutto is raised by 10 without updating txtBrutto or
                    ' recalculating. The next phase then starts from the KwotaDoWypłaty of the
                    ' last recalculation.
                    Brutto += 10
                    Exit While
                End If

            End While

            ' przedział naturalny, wartośc jedności umień
            If (ilość >= 200 And ilość < 400) Then

                ' Runs only if the first phase ended at its step limit. It uses the same 0.001
                ' band and step rules for steps 200 to 399.
                While Not (KwotaOczekiwana > KwotaDoWypłaty - 0.001 And KwotaOczekiwana < KwotaDoWypłaty + 0.001)

                    If (ilość < 400) Then
                        If (KwotaOczekiwana > KwotaDoWypłaty) Then
                            If (KwotaOczekiwana - KwotaDoWypłaty > 10000) Then
                                Brutto += 10000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1000) Then
                                Brutto += 1000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 100) Then
                                Brutto += 100
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 10) Then
                                Brutto += 10
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1) Then
                                Brutto += 1
                                txtBrutto.Text = CStr(Brutto)
                            Else
                                Brutto += 0.01
                                txtBrutto.Text = CStr(Brutto)
                            End If
                        Else
                            If (KwotaDoWypłaty - KwotaOczekiwana > 10000) Then
                                Brutto -= 10000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1000) Then
                                Brutto -= 1000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 100) Then
                                Brutto -= 100
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 10) Then
                                Brutto -= 10
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1) Then
                                Brutto -= 1
                                txtBrutto.Text = CStr(Brutto)
                            Else
                                Brutto -= 0.01
                                txtBrutto.Text = CStr(Brutto)
                            End If
                        End If

                        BruttoToNetto()
                        ilość += 1
                    Else
                        Exit While
                    End If

                End While

            End If

            ' The third phase widens the band to 0.05 and allows steps 400 to 599. After that the
            ' search stops whatever the remaining gap.
            If (ilość >= 400 And ilość < 600) Then

                While Not (KwotaOczekiwana > KwotaDoWypłaty - 0.05 And KwotaOczekiwana < KwotaDoWypłaty + 0.05)

                    If (ilość < 600) Then                           ' Część części ułamkowej powyżej 600 iteracji zatrzymuje program na 99, co jest poprawne.
                        If (KwotaOczekiwana > KwotaDoWypłaty) Then
                            If (KwotaOczekiwana - KwotaDoWypłaty > 10000) Then
                                Brutto += 10000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1000) Then
                                Brutto += 1000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 100) Then
                                Brutto += 100
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 10) Then
                                Brutto += 10
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaOczekiwana - KwotaDoWypłaty > 1) Then
                                Brutto += 1
                                txtBrutto.Text = CStr(Brutto)
                            Else
                                Brutto += 0.01
                                txtBrutto.Text = CStr(Brutto)
                            End If
                        Else
                            If (KwotaDoWypłaty - KwotaOczekiwana > 10000) Then
                                Brutto -= 10000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1000) Then
                                Brutto -= 1000
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 100) Then
                                Brutto -= 100
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 10) Then
                                Brutto -= 10
                                txtBrutto.Text = CStr(Brutto)
                            ElseIf (KwotaDoWypłaty - KwotaOczekiwana > 1) Then
                                Brutto -= 1
                                txtBrutto.Text = CStr(Brutto)
                            Else
                                Brutto -= 0.01
                                txtBrutto.Text = CStr(Brutto)
                            End If
                        End If

                        BruttoToNetto()
                        ilość += 1
                    Else
                        Exit While
                    End If

                End While

            End If

            ' Rounds the displayed gross to two decimals. Format uses the current culture's
            ' decimal separator.
            txtBrutto.Text = Format(Brutto, "0.00")           ' Formatowanie pola "txtBrutto.Text", wartość maks. 6 cyfr.
        Else
            ' Input that is out of range or not numeric shows the message and resets the form to
            ' zero gross.
            MsgBox("Kwota musi być liczbą większą od 0 i mniejszą od 200.000")
            Zerowanie()
        End If
    End Sub
    ''' <summary>
    ''' Resets the gross to zero in both the text box and Brutto, then recalculates. The
    ''' net-to-gross button uses it after rejected input.
    ''' </summary>
    Public Sub Zerowanie()
        txtBrutto.Text = "0"
        Brutto = 0
        BruttoToNetto()
    End Sub
    ''' <summary>
    ''' The End statement stops the whole program at once instead of closing only this form.
    ''' </summary>
    Private Sub BtnZakończ_Click(sender As System.Object, e As System.EventArgs) Handles BtnZakończ.Click
        End
    End Sub

    ''' <summary>
    ''' Copies the current gross text into WpisanaKwota first, so the numeric test reflects what the
    ''' text box holds now. The next two checkbox handlers follow the same pattern.
    ''' </summary>
    Private Sub chbChorobowe_Click(sender As System.Object, e As System.EventArgs) Handles chbChorobowe.Click
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub

    Private Sub chbSpołeczne_Click(sender As System.Object, e As System.EventArgs) Handles chbSpołeczne.Click
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub

    Private Sub chbZdrowotne_Click(sender As System.Object, e As System.EventArgs) Handles chbZdrowotne.Click
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub
    ''' <summary>
    ''' Turning the option on hides the cost totals, clears SumaDoLimitu and locks the cost and
    ''' limit controls. Turning it off re-enables the 20 and 50 buttons, and re-enables the limit
    ''' checkbox only when the 50 option is chosen.
    ''' </summary>
    Private Sub chbRyczałt_Click(sender As System.Object, e As System.EventArgs) Handles chbRyczałt.Click
        If chbRyczałt.Checked = True Then
            WpisanaKwota = txtBrutto.Text
            lblSumaKUP.Visible = False
            lblWprowadzoneKup.Visible = False
            lblSumaKupText.Visible = False
            lblRazemKup.Visible = False
            ' If the limit box was checked, clearing it raises chbLimitKup_CheckedChanged, which
            ' runs the clearing branch of LimitKUP.
            chbLimitKup.Checked = False
            chbLimitKup.Enabled = False
            rdb20.Enabled = False
            rdb50.Enabled = False
            lblInfoKup.Text = ""
            SumaDoLimitu = 0
        Else
            rdb20.Enabled = True
            rdb50.Enabled = True
            If rdb50.Checked = True Then
                chbLimitKup.Enabled = True
            End If
        End If

        ' When the box is unchecked, WpisanaKwota is not refreshed from txtBrutto. Its earlier value
        ' decides whether the cost buttons are reset and the result recalculated.
        If IsNumeric(WpisanaKwota) = True Then
            ' Zaznaczony picks which cost button to restore: 1 or less selects rdb20, anything
            ' higher selects rdb50. It is then set back to 0, so a later call with no new value
            ' selects rdb20.
            If Zaznaczony <= 1 Then
                rdb20.Checked = True
                rdb50.Checked = False
                Zaznaczony = 0
                BruttoToNetto()
            Else
                rdb50.Checked = True
                rdb20.Checked = False
                Zaznaczony = 0
                BruttoToNetto()
            End If
        End If

        ' Setting a rate button's Checked raises rdbStawka_CheckedChanged, which updates Stawka.
        ' The BruttoToNetto calls above have already run before these rate changes.
        If chbRyczałt.Checked = True Then
            If chbOd01102019.Checked = True Then
                rdbStawka17.Checked = True
                rdbStawka1775.Enabled = False
                rdbStawka32.Enabled = False
            Else
                rdbStawka18.Checked = True
                rdbStawka32.Enabled = False
            End If
        Else
            If chbOd01102019.Checked = True Then
                rdbStawka17.Enabled = True
                rdbStawka17.Checked = True
                rdbStawka1775.Enabled = True
                rdbStawka32.Enabled = True
            Else
                rdbStawka17.Enabled = False
                rdbStawka1775.Enabled = False
                rdbStawka18.Enabled = True
                rdbStawka18.Checked = True
                rdbStawka32.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnOpis_Click(sender As System.Object, e As System.EventArgs) Handles btnOpis.Click
        frmOpis.Show()
    End Sub


    ''' <summary>
    ''' Fires both when the user toggles the box and when code sets chbLimitKup.Checked, so every
    ''' programmatic uncheck also goes through LimitKUP.
    ''' </summary>
    Private Sub chbLimitKup_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbLimitKup.CheckedChanged

        LimitKUP()

    End Sub

    ''' <summary>
    ''' When checked, asks for the sum of earlier 50% costs, validates it, shows the totals and
    ''' recalculates. When unchecked, clears the sum, hides the totals and recalculates.
    ''' </summary>
    Public Sub LimitKUP()

        If chbLimitKup.Checked = True Then
            Dim Wartość As String = InputBox("Podaj sumę dotychczasowych 50% kosztów uzyskania przychodu z poprzednich umów pracownika, których wartość wliczana jest do limitu KUP:", "Ograniczenie 50%-KUP do limitu")

            ' An empty answer becomes 0. That value then fails the greater-than-zero rule below
            ' and unchecks the box.
            If Wartość = "" Then
                Wartość = "0"
            End If

            If IsNumeric(Wartość) = True Then
                SumaDoLimitu = Convert.ToDouble(Wartość)
                ' The accepted range is above 0 and up to dblLimitKUP inclusive.
                If SumaDoLimitu > dblLimitKUP Or SumaDoLimitu <= 0 Then
                    MsgBox("Suma dotychczasowych 50%-kosztów uzyskania przychodów musi być większa od 0 ale nie większa od " & dblLimitKUP & " zł")
                    ' Unchecking re-enters LimitKUP through CheckedChanged, which runs the
                    ' clearing branch and may recalculate before control returns here.
                    chbLimitKup.Checked = False
                    SumaDoLimitu = 0
                Else
                    lblSumaKUP.Visible = True
                    lblWprowadzoneKup.Visible = True
                    lblSumaKupText.Visible = True
                    lblRazemKup.Visible = True
                    ' Rounds through a formatted string. For example, 1234.567 becomes "1234.57",
                    ' which CDbl reads back as 1234.57 in the same culture.
                    SumaDoLimitu = CDbl(Format(SumaDoLimitu, "0.00"))

                    ' A sum above Limit is dropped to 0 instead of being rejected. The totals
                    ' below then show only kup.
                    If SumaDoLimitu > Limit Then SumaDoLimitu = 0

                    lblSumaKUP.Text = Format(SumaDoLimitu, "0.00")
                    ' The combined total is the entered sum plus kup, rounded to two decimals. For
                    ' example, 1000.00 plus 250.50 gives 1250.50.
                    SumaKUP = CDbl(Format((SumaDoLimitu + kup), "0.00"))
                    lblRazemKup.Text = Format(SumaKUP, "0.00")

                    If IsNumeric(WpisanaKwota) = True Then
                        BruttoToNetto()
                    End If
                End If
            Else
                chbLimitKup.Checked = False
                ' A non-numeric answer unchecks the box through the re-entrant clearing branch,
                ' and then recalculates once more here.
                If IsNumeric(WpisanaKwota) = True Then
                    BruttoToNetto()
                End If
            End If

        Else
            SumaDoLimitu = 0
            lblSumaKUP.Visible = False
            lblWprowadzoneKup.Visible = False
            lblSumaKupText.Visible = False
            lblRazemKup.Visible = False
            ' The information text is cleared only while kup stays within dblLimitKUP.
            If kup <= dblLimitKUP Then lblInfoKup.Text = ""
            If IsNumeric(WpisanaKwota) = True Then
                BruttoToNetto()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the starting year and selects the gross field. It then sets the 1.10.2019 option
    ''' according to the chosen year.
    ''' </summary>
    Private Sub frmKalkulatorUmów_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Changing SelectedIndex raises cmbRok_SelectedIndexChanged before the rest of Load runs.
        cmbRok.SelectedIndex = 5
        txtBrutto.Select()
        lblOgraniczona.Text = ""
        ' This unconditional check is overridden just below when the selected year is not 2019.
        chbOd01102019.Checked = True

        WpisanaKwota = txtBrutto.Text
        If cmbRok.Text = "2019" Then
            chbOd01102019.Visible = True
            chbOd01102019.Checked = True
        Else
            chbOd01102019.Visible = False
            chbOd01102019.Checked = False
        End If
    End Sub

    Private Sub nmrStopa_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nmrStopa.ValueChanged
        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If

    End Sub

    ''' <summary>
    ''' Shows TAK or NIE as the checkbox caption, then recalculates from the current gross text. The
    ''' guarantee fund handler below works the same way.
    ''' </summary>
    Private Sub chbFunduszPracy_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbFunduszPracy.CheckedChanged

        If chbFunduszPracy.Checked = False Then
            chbFunduszPracy.Text = "NIE"
        Else
            chbFunduszPracy.Text = "TAK"
        End If

        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If
    End Sub

    Private Sub chbFundGwarŚwiadPrac_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbFundGwarŚwiadPrac.CheckedChanged

        If chbFundGwarŚwiadPrac.Checked = False Then
            chbFundGwarŚwiadPrac.Text = "NIE"
        Else
            chbFundGwarŚwiadPrac.Text = "TAK"
        End If

        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            BruttoToNetto()
        End If

    End Sub

    ''' <summary>
    ''' A year change unchecks the limit box when the gross text is numeric, which clears the
    ''' entered sum through LimitKUP.
    ''' </summary>
    Private Sub cmbRok_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbRok.SelectedIndexChanged

        WpisanaKwota = txtBrutto.Text
        If IsNumeric(WpisanaKwota) = True Then
            chbLimitKup.Checked = False
        End If

        ' The 1.10.2019 split and the under-26 option exist only for 2019. Other years hide
        ' and clear both, whatever the gross text holds.
        If cmbRok.Text = "2019" Then
            chbOd01102019.Visible = True
            chbOd01102019.Checked = True
            chb26Lat.Visible = True
        Else
            chbOd01102019.Visible = False
            chbOd01102019.Checked = False
            chb26Lat.Visible = False
            chb26Lat.Checked = False
        End If

        ' Unlike the checkbox handlers, this recalculates whether or not the gross text is
        ' numeric.
        BruttoToNetto()

    End Sub

    Private Sub btnSprawdzFundusze_Click(sender As System.Object, e As System.EventArgs) Handles btnSprawdzFundusze.Click
        frmFundusze.Show()

    End Sub

    Private Sub btnWydruk_Click(sender As System.Object, e As System.EventArgs) Handles btnWydruk.Click
        frmWydruk.Show()
    End Sub

    ''' <summary>
    ''' Filters keystrokes in the gross field so it holds digits and at most one decimal separator.
    ''' The field also refuses a second leading zero and allows at most two digits after the
    ''' separator while typing at the end.
    ''' </summary>
    Private Sub txtBrutto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtBrutto.KeyPress
        Dim Separator As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Dim TxtB As TextBox = DirectCast(sender, TextBox)

        ' Backspace is always allowed, so the user can delete characters that the later rules
        ' would refuse.
        If e.KeyChar = Chr(Keys.Back) Then e.Handled = False : Exit Sub

        If Separator = "," Then
            ' Where the culture uses a comma, a typed period is turned into a comma, so either key
            ' enters the separator.
            If e.KeyChar = "." Then e.KeyChar = ","c
            ' Refuses a second separator and refuses a separator as the first character.
            If e.KeyChar = "," And TxtB.Text.Contains(",") Then e.Handled = True
            If e.KeyChar = "," And TxtB.SelectionStart = 0 Then e.Handled = True 'blokuje przecinek na "zerowej" pozycji
            If e.KeyChar = "0" And TxtB.SelectionStart = 1 Then ' blokuje pierwsze zero z serii zer (00000...)
                If Strings.Left(TxtB.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            ' When the text starts with "0" and the caret is just after it, only the separator is
            ' accepted. Typing "5" after "0" is refused, while "," gives "0,".
            If e.KeyChar <> "," And TxtB.SelectionStart = 1 Then ' blokuje pierwsze zero z serii zer (00000...) przy wprowadzaniu pierwszej cyfry po przecinku
                If Strings.Left(TxtB.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            ' Once two digits follow the separator, a key typed after it is refused unless it
            ' replaces a selection. The integer part can still be edited, so "12,34" can become
            ' "112,34".
            If TxtB.Text.IndexOf(",") <> -1 Then ' jesli w tekscie pojawia się już znak "," to następne znaki moga być tylko 2
                ' With "7,5" the length 3 is below the comma index 1 plus 3, so one more decimal
                ' digit is accepted. With "7,55" the next key after the comma is refused.
                If TxtB.Text.Length >= TxtB.Text.IndexOf(",") + 3 And TxtB.SelectionStart > TxtB.Text.IndexOf(",") And TxtB.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If

            ' The earlier rules only ever set Handled to True. A key refused by any of them stays
            ' refused, even though this test lets digits and the separator pass.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        Else
            ' Any other culture is treated as using a period. Typed commas become periods, and the
            ' same rules apply with the period.
            If e.KeyChar = "," Then e.KeyChar = "."c
            If e.KeyChar = "." And TxtB.Text.Contains(".") Then e.Handled = True
            If e.KeyChar = "." And TxtB.SelectionStart = 0 Then e.Handled = True 'blokuje przecinek na "zerowej" pozycji
            If e.KeyChar = "0" And TxtB.SelectionStart = 1 Then ' blokuje pierwsze zero z serii zer (00000...)
                If Strings.Left(TxtB.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If e.KeyChar <> "." And TxtB.SelectionStart = 1 Then ' blokuje pierwsze zero z serii zer (00000...) przy wprowadzaniu pierwszej cyfry po przecinku
                If Strings.Left(TxtB.Text, 1) = "0" Then
                    e.Handled = True
                End If
            End If
            If TxtB.Text.IndexOf(".") <> -1 Then ' jesli w tekscie pojawia się już znak "." to następne znaki moga być tylko 2
                If TxtB.Text.Length >= TxtB.Text.IndexOf(".") + 3 And TxtB.SelectionStart > TxtB.Text.IndexOf(".") And TxtB.SelectionLength = 0 Then
                    e.Handled = True
                End If
            End If

            ' A comma has already been turned into a period here, so in practice only digits and
            ' the period get through.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "," Or e.KeyChar = "." Then
                MyBase.OnKeyPress(e)
            Else
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Choosing the option enables the 17 and 17.75 rates and selects 17. Clearing it disables both
    ''' and selects 18. The rate button's own handler sets Stawka before the recalculation below.
    ''' </summary>
    Private Sub chbOd01102019_CheckedChanged(sender As Object, e As EventArgs) Handles chbOd01102019.CheckedChanged
        If chbOd01102019.Checked = True Then
            rdbStawka17.Enabled = True
            rdbStawka17.Checked = True
            rdbStawka1775.Enabled = True
            rdbStawka18.Visible = False
        Else
            rdbStawka17.Enabled = False
            rdbStawka1775.Enabled = False
            rdbStawka18.Visible = True
            rdbStawka18.Checked = True

        End If
        BruttoToNetto()

    End Sub
    ''' <summary>
    ''' Shared by all four rate buttons, so it fires for the button being cleared as well as the one
    ''' being set. Whichever button is checked decides Stawka. It does not recalculate, so the
    ''' callers that change the rate call BruttoToNetto afterwards.
    ''' </summary>
    Private Sub rdbStawka_CheckedChanged(sender As Object, e As EventArgs) Handles rdbStawka1775.CheckedChanged, rdbStawka32.CheckedChanged, rdbStawka17.CheckedChanged, rdbStawka18.CheckedChanged
        If rdbStawka1775.Checked = True Then Stawka = 0.1775
        If rdbStawka17.Checked = True Then Stawka = 0.17
        If rdbStawka18.Checked = True Then Stawka = 0.18
        If rdbStawka32.Checked = True Then Stawka = 0.32
    End Sub
    ''' <summary>
    ''' Updates the caption to match the age option and recalculates at once, without checking
    ''' whether the gross text is numeric.
    ''' </summary>
    Private Sub chb26Lat_CheckedChanged(sender As Object, e As EventArgs) Handles chb26Lat.CheckedChanged
        If chb26Lat.Checked = True Then
            chb26Lat.Text = "DO 26 LAT"
        Else
            chb26Lat.Text = "POW. 26 LAT"
        End If
        BruttoToNetto()
    End Sub
End Class
