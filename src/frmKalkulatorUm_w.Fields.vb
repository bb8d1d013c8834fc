<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalkulatorUmów
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer expects InitializeComponent to be called here. Until it runs,
    ''' every WithEvents control field below is Nothing, so it must come before any code that
    ''' touches a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if disposing the
        ' component container throws.
        Try
            ' Managed components are released only on an explicit Dispose call. When disposing is
            ' False the call comes from finalization, and other managed objects must not be
            ' touched then. components stays Nothing if the designer added no non-visual
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form must be disposed after the container, and exactly once, whichever path
            ' is taken above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Class-level Dim fields are Private to this form. They keep their values between event
    ''' handlers for the whole life of the form instance. Each Double starts at 0 and each String at
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim kup As Double
    Dim Dochód As Double
    ''' <summary>
    ''' Unlike the Dim fields, Stawka is Public, so any code holding a reference to this form can
    ''' read or overwrite it.
    ''' </summary>
    Public Stawka As Double
    Dim Brutto As Double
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
    ''' <summary>
    ''' Zaznaczony is an Integer, so a fractional value assigned to it is rounded, not truncated, by
    ''' Visual Basic's implicit conversion. For example, 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim Zaznaczony As Integer
    Dim Limit As Double
    Dim SumaDoLimitu As Double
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
    ''' <summary>
    ''' dblLimitKUP is Public, like Stawka, so other classes can read or set it through a reference
    ''' to this form.
    ''' </summary>
    Public dblLimitKUP As Double
End Class
