' The forms share the module Zmienne and one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's own forms, the My.Forms default instances, and acts on them as a user does.
''' </summary>
Friend Module Okna

    ''' <summary>
    ''' Starts a test as the program starts: the windows of earlier tests are dropped, the earlier
    ''' exempt income is cleared, and the main form is shown.
    ''' </summary>
    Function Główne() As frmKalkulatorWynagrodzeń
        For Each okno As Form In Application.OpenForms.Cast(Of Form).ToArray()
            okno.Dispose()
        Next
        MyProject.Forms.frmNadwyzkaPrzychodu = Nothing
        dblDotychczasowyPrzychod = 0
        MyProject.Forms.frmKalkulatorWynagrodzeń.Show()
        Return MyProject.Forms.frmKalkulatorWynagrodzeń
    End Function

    ''' <summary>
    ''' A mouse click on a check box or radio button: it changes the state and raises Click.
    ''' </summary>
    Sub Kliknij(kontrolka As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kontrolka, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Answers an InputBox: types the text and presses OK.
    ''' </summary>
    Sub Wpisz(okno As Form, tekst As String)
        okno.Controls.OfType(Of TextBox)().Single().Text = tekst
        okno.Controls.OfType(Of Button)().First(Function(przycisk) przycisk.Text = "OK").PerformClick()
    End Sub

    ''' <summary>
    ''' An amount as the program shows it in pl-PL, with a no-break space between thousands.
    ''' </summary>
    Function Kwota(tekst As String) As String
        Return tekst.Replace(" ", ChrW(160))
    End Function
End Module

''' <summary>
''' Answers, in turn, each modal window (MsgBox, InputBox, ShowDialog) that opens while it lives,
''' and keeps the text that each one showed. A window with no answer left is closed.
''' </summary>
Friend Class Dialogi
    Implements IDisposable

    Private WithEvents Zegar As New Timer With {.Interval = 50}
    Private ReadOnly Odpowiedzi As Queue(Of Action(Of Form))
    Private ReadOnly Otwarte As New List(Of Form)
    Public ReadOnly Komunikaty As New List(Of String)

    Sub New(ParamArray odpowiedzi() As Action(Of Form))
        Me.Odpowiedzi = New Queue(Of Action(Of Form))(odpowiedzi)
        Zegar.Start()
    End Sub

    Private Sub Zegar_Tick(sender As Object, e As EventArgs) Handles Zegar.Tick
        Otwarte.RemoveAll(Function(okno) Not okno.Visible)
        For Each okno As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If okno.Modal AndAlso okno.Visible AndAlso Not Otwarte.Contains(okno) Then
                Otwarte.Add(okno)
                Dim tekst = okno.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Komunikaty.Add(If(tekst Is Nothing, okno.Text, CStr(tekst.GetValue(okno))))
                ' The answer runs after this tick, so that a window it opens in turn gets answered too.
                Dim odpowiedź = If(Odpowiedzi.Count > 0, Odpowiedzi.Dequeue(), Sub(otwarte As Form) otwarte.Close())
                okno.BeginInvoke(odpowiedź, okno)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Zegar.Dispose()
    End Sub
End Class
