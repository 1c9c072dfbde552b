' Declares the form's partial class with a constructor, a disposal routine and a block of
' per-instance working fields. Imports System.Math lets Math members be called without the Math
' prefix.
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor's only work is the InitializeComponent call, so anything that call sets up
    ''' is ready once New returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base Dispose still runs even if disposing the component container
        ' throws.
        Try
            ' With disposing False, as on the finalizer path, the container is left untouched; a
            ' Nothing container is skipped rather than dereferenced.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields have no initializers, so each Double starts at 0 and OstatniWpis at Nothing,
    ''' separately for every form instance.
    ''' </summary>
    Dim kup As Double
    Dim Dochód As Double
    Dim KwotaZmniejszająca As Double
    Dim KwotaDoWypłaty As Double
    Dim KwotaOczekiwana As Double
    Dim OstatniWpis As String
    Dim Emerytalne As Double
    Dim EmerytalnePracodawcy As Double
    Dim Rentowe As Double
    Dim RentowePracodawcy As Double
    Dim Chorobowe As Double
    Dim Wypadkowe As Double
    Dim FunduszPracy As Double
    Dim FunduszGwŚwPrac As Double
    Dim SumaSpolecznego As Double
    Dim SumaSpołecznegoPracod As Double
    Dim SumaFunduszy As Double
    Dim Procent As Double
    Dim SumaRoku As Double
    Dim OgraniczenieRok As Double
    Dim Limit As Double
    Dim Przekroczenie As Double
    Dim PodstawaZdrowotnego As Double
    Dim Zdrowotne As Double
    Dim PodatekDochodowy As Double
    Dim PodatekHipotetyczny As Double
    Dim ZdrowotneOdliczane As Double
    Dim Zaliczka As Double
    Dim SpoleczneRazem As Double
    Dim ZUSRazem As Double
    Dim NarzutRazem As Double
    Dim KosztyRazem As Double
    Dim SumaUWieluPracodawców As Double
    Dim PrzychódUDrugiego As Double
    Dim Netto As Double
    Dim StawkaPierwsza As Double
    Dim StawkaDruga As Double
End Class
