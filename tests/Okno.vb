Imports System.Reflection
Imports Kalkulator_umów

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own windows as a user does: the main window through its default
''' instance, clicks, typed keys, and the dialogs it opens answered from the test.
''' </summary>
Module Okno

    ''' <summary>
    ''' Closes whatever an earlier test left open and shows the main window anew, as the program
    ''' starts it, under the Polish culture that its "0,00" texts expect.
    ''' </summary>
    Function NoweOkno() As frmKalkulatorUmów
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pl-PL")
        For Each otwarte As Form In Application.OpenForms.Cast(Of Form)().ToList()
            otwarte.Dispose()
        Next
        Dim główne = Global.Kalkulator_umów.My.MyProject.Forms.frmKalkulatorUmów
        główne.Show()
        Return główne
    End Function

    ''' <summary>The text as the reader sees it: the culture's non-breaking group space as a space.</summary>
    Function Widoczny(kontrolka As Control) As String
        Return kontrolka.Text.Replace(ChrW(160), " ")
    End Function

    ''' <summary>A mouse click on a check box or radio button: it toggles, then raises Click.</summary>
    Sub Kliknij(kontrolka As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {EventArgs.Empty})
    End Sub

    ''' <summary>Types each character at the caret; a key the KeyPress handler refuses is dropped.</summary>
    Sub Wpisz(pole As TextBox, znaki As String)
        For Each znak As Char In znaki
            Dim klawisz As New KeyPressEventArgs(znak)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pole, {klawisz})
            If Not klawisz.Handled Then pole.SelectedText = klawisz.KeyChar
        Next
    End Sub

    ''' <summary>
    ''' Runs akcja while a timer answers the dialogs it opens: each input box gets the next of
    ''' odpowiedzi and OK, each message box its OK. Returns the dialogs in order, an input box by
    ''' its title and a message box as "MessageBox".
    ''' </summary>
    Function Dialogi(akcja As Action, ParamArray odpowiedzi() As String) As List(Of String)
        Dim widziane As New List(Of String)
        Dim kolejne As New Queue(Of String)(odpowiedzi)
        Dim zegar As New Timer With {.Interval = 50}
        AddHandler zegar.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                Dim pole = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                If pole Is Nothing Then
                    widziane.Add("MessageBox")
                Else
                    widziane.Add(dialog.Text)
                    pole.Text = kolejne.Dequeue()
                End If
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        zegar.Start()
        Try
            akcja()
        Finally
            zegar.Dispose()
        End Try
        Return widziane
    End Function
End Module
