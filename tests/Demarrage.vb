Imports System.Collections.Concurrent
Imports System.Threading

' One collection for the whole assembly: the tests run one after the other, always in the same order.
<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly, DisableTestParallelization:=True)>

''' <summary>
''' Test helper: every form of the program lives on one thread (My.Forms is per thread), so all
''' test work runs on a single UI thread. A timer on that thread closes any modal box (MsgBox,
''' ShowDialog) and records its title and text, so that no test waits on a click. Start() runs
''' the start-up steps of MDIdenture_Load on the real forms; Shown, and so the licence check, is
''' never raised.
''' </summary>
Public Module Demarrage

    Private ReadOnly travaux As New BlockingCollection(Of Action)
    Private fil As Thread
    Private veilleur As System.Windows.Forms.Timer
    Private demarre As Boolean
    ''' <summary>Texts of the modal windows closed by the watchdog, in order.</summary>
    Public ReadOnly BoitesFermees As New List(Of String)
    ''' <summary>True: the next modal window is answered with its default button (Open, OK)
    ''' instead of being closed.</summary>
    Public Valider As Boolean
    ''' <summary>What the start-up left (other tests change the project afterwards): the boxes closed,
    ''' DENTURE.INI as saved, the centre distance and the pinion's tip diameter (value and box).</summary>
    Public BoitesDuDemarrage As List(Of String)
    Public IniDuDemarrage As String()
    Public EntraxeDuDemarrage, DteteDuDemarrage As Double
    Public Da1AfficheDuDemarrage As String
    Public SansFenetreDuDemarrage As List(Of String)
    Private ModeDuDemarrage As Boolean

    Public Sub SurUI(ByVal travail As Action)
        SyncLock travaux
            If fil Is Nothing Then
                fil = New Thread(Sub()
                                     For Each t In travaux.GetConsumingEnumerable()
                                         t()
                                     Next
                                 End Sub)
                fil.IsBackground = True
                fil.SetApartmentState(ApartmentState.STA)
                fil.Start()
                AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf Arreter
            End If
        End SyncLock
        Dim erreur As Exception = Nothing
        Dim fini As New ManualResetEventSlim(False)
        travaux.Add(Sub()
                        Try
                            If veilleur Is Nothing Then
                                veilleur = New System.Windows.Forms.Timer With {.Interval = 150}
                                AddHandler veilleur.Tick, AddressOf FermerBoites
                                veilleur.Start()
                            End If
                            travail()
                        Catch ex As Exception
                            erreur = ex
                        Finally
                            fini.Set()
                        End Try
                    End Sub)
        If Not fini.Wait(TimeSpan.FromMinutes(5)) Then Throw New TimeoutException("UI work did not end")
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    ''' <summary>
    ''' At the end of the run the forms are disposed on their own thread and that thread ends, so
    ''' that no GDI+ object is left for the finalizers while the thread still draws.
    ''' </summary>
    Private Sub Arreter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            SurUI(Sub()
                      veilleur.Stop()
                      For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                          f.Dispose()
                      Next
                  End Sub)
        Catch
        End Try
        travaux.CompleteAdding()
        fil.Join(10000)
    End Sub

    Private Sub FermerBoites(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                Dim texte As String = f.Text
                For Each c As Control In f.Controls
                    texte &= " | " & c.Text
                Next
                ' A MsgBox draws its text itself (Mono keeps it in msgbox_text): recorded as shown,
                ' since another handler may change the global message while the box is open.
                Dim champ = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                If champ IsNot Nothing Then texte &= " | " & CStr(champ.GetValue(f))
                BoitesFermees.Add(texte & " | " & message)
                If Valider Then f.AcceptButton.PerformClick() Else f.Close()
                Valider = False
            End If
        Next
    End Sub

    ''' <summary>Runs the start-up steps once, on the UI thread, behind the licence check.</summary>
    Public Sub Demarrer()
        SurUI(Sub()
                  If demarre Then
                      ' Each later test starts from the same state: English texts, the mode of the
                      ' start and the start project (File > New), as a user would get them.
                      Dim m = Formes().MDIdenture
                      If langue <> 2000 Then m.MenuOutilsLangue(m.ToolStripDropDownButtonOutilLangueEN, EventArgs.Empty)
                      basic_expert = ModeDuDemarrage
                      m.mnuFileNew(Nothing, EventArgs.Empty)
                      Return
                  End If
                  ' A first start: the shipped DENTURE.INI (langue 0), not the one an earlier run saved.
                  IO.File.Copy(Dossier() & "/../../../../src/DOCS/DENTURE.INI", Dossier() & "/DOCS/DENTURE.INI", True)
                  Global.SelleLia.My.MyProject.Forms.MDIdenture.MDIdenture_Load(Nothing, EventArgs.Empty)
                  demarre = True
                  BoitesDuDemarrage = BoitesFermees.ToList()
                  IniDuDemarrage = IO.File.ReadAllLines(Dossier() & "/DOCS/DENTURE.INI")
                  ModeDuDemarrage = basic_expert
                  EntraxeDuDemarrage = entraxe_w
                  DteteDuDemarrage = dtete1
                  Da1AfficheDuDemarrage = Formes().frm1_pignon.aff_da1.Text
                  ' The windows shown during Load (the ones shown later have no window yet).
                  SansFenetreDuDemarrage = Formes().MDIdenture.MdiChildren.Where(Function(f) FenetresTests.Vu(f) AndAlso Not f.IsHandleCreated).Select(Function(f) f.Name).ToList()
              End Sub)
    End Sub

    ''' <summary>The program's default form instances (My.Forms of SelleLia), on the UI thread.</summary>
    Friend Function Formes() As Global.SelleLia.My.MyProject.MyForms
        Return Global.SelleLia.My.MyProject.Forms
    End Function

    Public Function Dossier() As String
        Return Global.SelleLia.My.MyProject.Application.Info.DirectoryPath
    End Function

End Module
