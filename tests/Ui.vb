<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Aiuto dei test: guida le finestre del programma senza attendere un clic.
''' Test helper: drives the program's windows so that no test waits on a click.
'''  - Class XTests : Inherits ProvaUi      every test starts and ends with fresh default instances
'''    (Ui.Azzera: all My.Forms instances disposed and set to Nothing, music stopped).
'''  - Forms.Form1, Forms.Form3 ...          the program's default instances (My.Forms).
'''  - Avvia(passi...)                       starts the program as its Main does; Form1 is handed to passi(0).
'''  - Finestre(azione, passi...)            runs azione (e.g. Sub() Forms.Form1.Button4.PerformClick());
'''    every window that opens meanwhile (ShowDialog, MessageBox.Show, the main form) is handed, in the
'''    order it opens, to the next step, run on the UI thread while it is open, then closed if the step
'''    left it open. A step may open further windows (Form3 -> Form4 -> Form6): they take the next steps.
'''    Windows past the steps are just closed. Returns Testo() of each window as it opened; fails when
'''    fewer windows open than steps were given; an error in a step closes the rest and is rethrown.
'''  - Testo(f)                              a MessageBox's message, else its controls' texts (one a line).
''' </summary>
Public Module Ui
    Friend ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    Public Sub Azzera()
        My.Computer.Audio.Stop()
        For Each c In GetType(My.MyProject.MyForms).GetFields()
            Dim f = TryCast(c.GetValue(Forms), Form)
            If f IsNot Nothing Then f.Dispose() : c.SetValue(Forms, Nothing)
        Next
    End Sub

    Public Function Avvia(ParamArray passi() As Action(Of Form)) As List(Of String)
        Return Finestre(Sub() My.MyApplication.Main(New String() {}), passi)
    End Function

    Public Function Finestre(azione As Action, ParamArray passi() As Action(Of Form)) As List(Of String)
        Dim testi As New List(Of String), viste = Application.OpenForms.Cast(Of Form).ToList()
        Dim errore As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim t As Timer = Nothing, guarda As Action = Nothing
        guarda = Sub()
                     t = New Timer With {.Interval = 50}
                     AddHandler t.Tick,
                         Sub(s, e)
                             Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso Not viste.Contains(x))
                             If f Is Nothing Then Return
                             ' Mono non rientra nel Tick di un Timer: un Timer nuovo guarda le finestre che il passo apre.
                             CType(s, Timer).Dispose() : guarda()
                             viste.Add(f) : testi.Add(Testo(f))
                             Dim i = testi.Count - 1
                             Try
                                 If errore Is Nothing AndAlso i < passi.Length Then passi(i)(f)
                             Catch ex As Exception
                                 errore = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                             End Try
                             If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                             viste.Remove(f) ' ShowDialog può riaprirla. / ShowDialog may show it again.
                         End Sub
                     t.Start()
                 End Sub
        guarda()
        Try
            azione()
        Finally
            t.Dispose()
        End Try
        If errore IsNot Nothing Then errore.Throw()
        Assert.True(testi.Count >= passi.Length, $"{testi.Count} windows opened, {passi.Length} expected")
        Return testi
    End Function

    Public Function Testo(f As Form) As String
        Dim m = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If m IsNot Nothing Then Return m.GetValue(f)
        Return String.Join(vbLf, f.Controls.Cast(Of Control).Select(Function(c) c.Text))
    End Function
End Module

Public MustInherit Class ProvaUi
    Implements IDisposable
    Sub New()
        Azzera()
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Azzera()
    End Sub
End Class
