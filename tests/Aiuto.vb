''' <summary>
''' What the tests share: each test runs with a window-message context and closes what it opened;
''' the program's default forms; private members reached by reflection; message boxes closed and
''' read by a timer; the lines the stand-in synthesizer speaks.
''' </summary>
Public MustInherit Class Prova
    Implements IDisposable

    Protected Sub New()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
    End Sub

    Friend ReadOnly Property Maschere As Global.Obvivo.My.MyProject.MyForms
        Get
            Return Global.Obvivo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Logs in as the user does: the name in Accesso, then Entra.</summary>
    Protected Function Entra(profilo As String) As Obvivo.Menu1
        Maschere.Accesso.Show()
        Maschere.Accesso.Login_Text.Text = profilo
        Maschere.Accesso.Entra.PerformClick()
        Application.DoEvents()
        Return Maschere.Menu1
    End Function

    Protected Function Tabulato(Optional profilo As String = "Admin") As Obvivo.Tabulato_Titoli
        Entra(profilo).TabulatoDeiTitoliToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return Maschere.Tabulato_Titoli
    End Function

    Protected Shared Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 20)
        Dim fine As Date = Now.AddSeconds(secondi)
        While Not condizione() AndAlso Now < fine
            Application.DoEvents()
            Thread.Sleep(5)
        End While
    End Sub

    Protected Shared Function Chiama(oggetto As Object, nome As String, ParamArray argomenti() As Object) As Object
        Return oggetto.GetType().GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(oggetto, argomenti)
    End Function

    ''' <summary>Raises a control's event the way a user's action does, through its On... method.</summary>
    Protected Shared Sub Evento(controllo As Control, nome As String, argomento As EventArgs)
        controllo.GetType().GetMethod("On" & nome, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {argomento.GetType()}, Nothing).Invoke(controllo, New Object() {argomento})
    End Sub

    Protected Shared Sub Clic(griglia As DataGridView, riga As Integer, colonna As Integer, Optional tasto As MouseButtons = MouseButtons.Left)
        griglia.CurrentCell = griglia.Rows(riga).Cells(colonna)
        Evento(griglia, "CellMouseClick", New DataGridViewCellMouseEventArgs(colonna, riga, 1, 1, New MouseEventArgs(tasto, 1, 1, 1, 0)))
    End Sub

    ''' <summary>
    ''' Runs azione while a timer closes every modal window it opens (message boxes, dialogs) and
    ''' keeps the caption and the texts of each.
    ''' </summary>
    Protected Shared Function Modali(azione As Action) As List(Of String)
        Dim visti As New List(Of String)
        Using orologio As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler orologio.Tick,
                Sub()
                    For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If finestra.Modal AndAlso finestra.Visible Then
                            Dim testi = finestra.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly).
                                Where(Function(c) c.FieldType Is GetType(String)).Select(Function(c) c.GetValue(finestra))
                            visti.Add(finestra.Text & ": " & String.Join(" ", testi))
                            finestra.Close()
                        End If
                    Next
                End Sub
            orologio.Start()
            azione()
            Attendi(Function() False, 0)
        End Using
        Return visti
    End Function

    ''' <summary>
    ''' Runs azione and waits until attesa holds (by default, until something is spoken), keeping
    ''' the lines the synthesizer spoke.
    ''' </summary>
    Protected Shared Function Parlato(azione As Action, Optional attesa As Func(Of Boolean) = Nothing) As String
        Dim uscita As TextWriter = Console.Out
        Dim letto As New StringWriter
        Console.SetOut(TextWriter.Synchronized(letto))
        Try
            azione()
            Attendi(If(attesa, Function() letto.ToString() <> ""))
            Thread.Sleep(100)
            Application.DoEvents()
        Finally
            Console.SetOut(uscita)
        End Try
        Return letto.ToString()
    End Function

    Protected Shared Function Righe(testo As String) As String()
        Return testo.Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            finestra.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
