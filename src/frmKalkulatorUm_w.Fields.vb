<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalkulatorUmów
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim kup As Double
    Dim Dochód As Double
    Public Stawka As Double
    Dim Brutto As Double
    ' Kwota do wypłaty netto
    Dim KwotaDoWypłaty As Double
    Dim KwotaOczekiwana As Double
    Dim WpisanaKwota As String
    Dim Emerytalne As Double
    Dim Rentowe As Double
    Dim Chorobowe As Double
    Dim Zdrowotne As Double
    Dim PodstawaZdrowotnego As Double
    Dim SumaSpolecznego As Double
    Dim Zaliczka As Double
    Dim PodatekDochodowy As Double
    Dim PodatekHipotetyczny As Double
    Dim ZdrowotneOdliczane As Double
    Dim Zaznaczony As Integer
    ' Określa górny próg kosztów uzyskania przychodu (dla obu umów łącznie)
    Dim Limit As Double
    ' Suma kosztów uzyskania przychodu wprowadzona w oknie dialogowym (InputBox)
    Dim SumaDoLimitu As Double
    ' Suma kosztów uzyskania przychodu dla każdej ze stron [pracodawca, pracownik] w danym roku
    Dim SumaKUP As Double
    Dim RentowePracodawcy As Double
    Dim StawkaWypadkowa As Double
    Dim Wypadkowe As Double
    Dim SumaSpołecznegoPracodawcy As Double
    Dim SpołeczneRazem As Double
    Dim FunduszPracy As Double
    Dim FunduszGŚP As Double
    Dim FunduszeRazem As Double
    Dim RazemZUS As Double
    Dim NarzutPracodawcy As Double
    Dim KosztyPracodawcy As Double
    Dim OgraniczenieRok As Double
    Public dblLimitKUP As Double
End Class
