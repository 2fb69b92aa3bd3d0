Imports System.Collections.Concurrent
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Multi_E_E4_E11_3_0

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's windows for the tests: all on one thread, since the default instances
''' (Form1, Multi41, ...) belong to the thread that made them.
''' </summary>
Friend Module Oberflaeche

    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
    Private ReadOnly Faden As Thread = Faden_Starten()

    Private Function Faden_Starten() As Thread
        Dim t As New Thread(Sub()
                                For Each Auftrag In Auftraege.GetConsumingEnumerable()
                                    Auftrag()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs Aktion on the window thread and waits for it; its exception fails the test.</summary>
    Public Sub Ausfuehren(Aktion As Action)
        Dim Fehler As Exception = Nothing
        Dim Fertig As New ManualResetEventSlim()
        Auftraege.Add(Sub()
                          Try
                              Aktion()
                          Catch ex As Exception
                              Fehler = ex
                          Finally
                              Fertig.Set()
                          End Try
                      End Sub)
        If Not Fertig.Wait(180000) Then Throw New TimeoutException("window thread does not answer")
        If Fehler IsNot Nothing Then Throw New Exception(Fehler.Message, Fehler)
    End Sub

    Public ReadOnly Property Fenster As Global.Multi_E_E4_E11_3_0.My.MyProject.MyForms
        Get
            Return Global.Multi_E_E4_E11_3_0.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Starts as a user does: fresh windows, Form3, and the button of the device type 1, 2 or 3.
    ''' </summary>
    Public Sub Starten(Typ As Integer)
        Fenster.Form1 = Nothing
        Fenster.Multi41 = Nothing
        Fenster.Form2 = Nothing
        Fenster.Form4 = Nothing
        Fenster.Form3 = Nothing
        D2XX_Unit_NET.deu_eng = True
        D2XX_Unit_NET.Konfig_Daten = New Byte(215) {}
        Fenster.Form3.Show()
        Select Case Typ
            Case 1 : Fenster.Form3.Button_E11.PerformClick()
            Case 2 : Fenster.Form3.Button_E4.PerformClick()
            Case 3 : Fenster.Form3.Button_E.PerformClick()
        End Select
        Application.DoEvents()
    End Sub

    ''' <summary>The window of the device type chosen.</summary>
    Public Function Hauptfenster() As Form
        If D2XX_Unit_NET.Gerätetyp = 1 Then Return Fenster.Form1
        Return Fenster.Multi41
    End Function

    ''' <summary>
    ''' Runs Aktion with a device stand-in of that type, started with its factory configuration on a
    ''' free port that the program and the open window point at, and ends the stand-in then.
    ''' </summary>
    Public Sub Mit_Geraet(Typname As String, Aktion As Action(Of Geraet.Geraet), Optional Kennung As String = "12340625")
        Dim Stellvertreter As New Geraet.Geraet(Typname, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Typname & ".mkg"), Kennung)
        D2XX_Unit_NET.Port = Stellvertreter.Starten(0)
        Feld("TextBox_Hostname").Text = "127.0.0.1"
        Try
            Aktion(Stellvertreter)
        Finally
            Stellvertreter.Beenden()
        End Try
    End Sub

    ''' <summary>Points the program at a port of this machine where no device listens.</summary>
    Public Sub Ohne_Geraet()
        Dim Frei As New TcpListener(IPAddress.Loopback, 0)
        Frei.Start()
        D2XX_Unit_NET.Port = CType(Frei.LocalEndpoint, IPEndPoint).Port
        Frei.Stop()
    End Sub

    ''' <summary>Every setting of the open window: lists, numbers and radio buttons by name.</summary>
    Public Function Einstellungen() As Dictionary(Of String, String)
        Dim Werte As New Dictionary(Of String, String)
        Sammeln(Hauptfenster(), Werte)
        Return Werte
    End Function

    Private Sub Sammeln(Behaelter As Control, Werte As Dictionary(Of String, String))
        For Each c As Control In Behaelter.Controls
            If TypeOf c Is ComboBox Then Werte(c.Name) = CType(c, ComboBox).SelectedIndex
            If TypeOf c Is NumericUpDown Then Werte(c.Name) = CType(c, NumericUpDown).Value
            If TypeOf c Is RadioButton Then Werte(c.Name) = CType(c, RadioButton).Checked
            Sammeln(c, Werte)
        Next
    End Sub

    ''' <summary>The control or menu item of that name in the window of the device type chosen.</summary>
    Public Function Feld(Name As String) As Object
        Return Hauptfenster().GetType().GetProperty(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Hauptfenster())
    End Function

End Module

''' <summary>
''' Answers the modal dialogs the program opens while it lives: a message box with the button
''' Antwort (or its first, where it has no such button), a file dialog with the file name Datei
''' (Nothing: Cancel), any other dialog by closing it. Keeps the texts of the message boxes and the
''' titles or names of the other dialogs.
''' </summary>
Friend Class Dialoge
    Implements IDisposable

    Public ReadOnly Meldungen As New List(Of String)
    Private ReadOnly Antwort As String
    Private ReadOnly Datei As String
    Private ReadOnly Uhr As New Windows.Forms.Timer With {.Interval = 100}

    Public Sub New(Optional Antwort As String = "OK", Optional Datei As String = Nothing)
        Me.Antwort = Antwort
        Me.Datei = Datei
        AddHandler Uhr.Tick, AddressOf Beantworten
        Uhr.Start()
    End Sub

    Private Sub Beantworten(sender As Object, e As EventArgs)
        For Each Dialog In Application.OpenForms.Cast(Of Form)().ToList()
            If Not Dialog.Modal OrElse Not Dialog.Visible Then Continue For
            Dim Knoepfe = Dialog.Controls.OfType(Of Button)().ToList()
            Select Case Dialog.GetType().Name
                Case "MessageBoxForm"
                    Meldungen.Add(CStr(Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)))
                    Dim Knopf As Button = If(Knoepfe.FirstOrDefault(Function(b) b.Text = Antwort), Knoepfe(0))
                    Knopf.PerformClick()
                Case "DialogForm"
                    Meldungen.Add(Dialog.Text)
                    If Datei Is Nothing Then
                        Knoepfe.First(Function(b) b.Text = "Cancel").PerformClick()
                    Else
                        Dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Datei
                        Knoepfe.First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                    End If
                Case Else
                    Meldungen.Add(Dialog.GetType().Name)
                    Dialog.Close()
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Uhr.Dispose()
    End Sub

End Class
