Imports System.Reflection
Imports Motor

' The windows and clsDaten are shared, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program as a user does: starts it, clicks and answers its dialogs.</summary>
Module Programm
    Private ReadOnly Auftraege As New Concurrent.BlockingCollection(Of Action)
    Private Faden As Threading.Thread

    ''' <summary>Runs a test's steps on the one thread that runs every test, as the program runs on
    ''' one: Mono ties each window to the thread that made it.</summary>
    Public Sub ImProgramm(ByVal schritte As Action)
        If Faden Is Nothing Then
            Faden = New Threading.Thread(Sub()
                                             For Each auftrag In Auftraege.GetConsumingEnumerable()
                                                 auftrag()
                                             Next
                                         End Sub) With {.IsBackground = True}
            Faden.SetApartmentState(Threading.ApartmentState.STA)
            Faden.Start()
        End If
        Dim fehler As Exception = Nothing
        Dim fertig As New Threading.ManualResetEventSlim
        Auftraege.Add(Sub()
                          Try
                              schritte()
                          Catch ex As Exception
                              fehler = ex
                          Finally
                              fertig.Set()
                          End Try
                      End Sub)
        fertig.Wait()
        If fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fehler).Throw()
    End Sub

    ''' <summary>Starts the program as My.Application does, with fresh windows and nothing stored.</summary>
    Public Function Starten() As MDIFormular
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Global.Motor.My.MyProject.Forms.MDIFormular = Nothing
        For Each feld As FieldInfo In GetType(clsDaten).GetFields()
            If feld.FieldType Is GetType(Double) Then feld.SetValue(Nothing, 0.0)
        Next
        clsDaten.fBasic = New frmBasic
        clsDaten.fNetz = New frmNetz
        clsDaten.fTrafo = New frmTrafo
        clsDaten.fVorbelastung = New frmVorbelastung
        clsDaten.fKabel = New frmKabel
        clsDaten.fMotor = New frmMotor
        clsDaten.fBerechnung = New frmBerechnung
        Dim mdi As MDIFormular = Global.Motor.My.MyProject.Forms.MDIFormular
        mdi.Show()
        Application.DoEvents()
        Return mdi
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a picture box.</summary>
    Public Sub Klicken(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Confirms all five input windows with the values they show.</summary>
    Public Sub AlleEingeben()
        clsDaten.fNetz.btnEingabe.PerformClick()
        clsDaten.fTrafo.btnEingabe.PerformClick()
        clsDaten.fVorbelastung.btnEingabe.PerformClick()
        clsDaten.fKabel.btnEingabe.PerformClick()
        clsDaten.fMotor.btnEingabe.PerformClick()
    End Sub

    ''' <summary>Runs aktion and closes every dialog or print preview it opens once fertig says so;
    ''' returns the titles of those windows.</summary>
    Public Function Schliessend(ByVal aktion As Action, Optional ByVal fertig As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim titel As New List(Of String)
        Dim offen As Form = Nothing
        Dim start As Date = Now
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
                                     If (f.Modal OrElse TypeOf f Is PrintPreviewDialog) AndAlso f.Visible AndAlso f IsNot offen Then
                                         offen = f
                                         titel.Add(f.Text)
                                     End If
                                 Next
                                 If offen IsNot Nothing AndAlso offen.Visible AndAlso
                                    (fertig Is Nothing OrElse fertig(offen) OrElse (Now - start).TotalSeconds > 20) Then
                                     offen.Close()
                                 End If
                             End Sub
        uhr.Start()
        Try
            aktion()
            ' A preview shown without ShowDialog is still open here.
            Do While (Now - start).TotalSeconds < 25 AndAlso Application.OpenForms.OfType(Of PrintPreviewDialog)().Any(Function(f) f.Visible)
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
        Finally
            uhr.Stop()
            uhr.Dispose()
        End Try
        Return titel
    End Function
End Module
