' Helpers for the form tests: one UI thread for all of them (the forms' default instances belong to
' the thread that made them), message pumping, calls into the forms' private members, and answers
' to the modal dialogs the code opens.
Imports System.Reflection
Imports System.Threading
Imports System.Collections.Concurrent

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui

    Private ReadOnly arbeit As New BlockingCollection(Of Action)
    Private uiThread As Thread

    ''' <summary>Runs the body on the UI thread and waits for it; its exception is rethrown here.</summary>
    Public Sub Run(body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each a In arbeit.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim fehler As Exception = Nothing
        Dim fertig As New ManualResetEventSlim()
        arbeit.Add(Sub()
                       Try
                           body()
                       Catch ex As Exception
                           fehler = ex
                       End Try
                       fertig.Set()
                   End Sub)
        If Not fertig.Wait(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("the UI thread did not finish the test")
        If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
    End Sub

    ''' <summary>Pumps messages until the condition holds or the time is up; returns the condition.</summary>
    Public Function WaitFor(bedingung As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim bis = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If bedingung() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.Now < bis
        Return bedingung()
    End Function

    Public Sub Pump(ms As Integer)
        WaitFor(Function() False, ms)
    End Sub

    ''' <summary>Calls a member of the object by name, private ones too.</summary>
    Public Function CallPrivate(obj As Object, name As String, ParamArray args As Object()) As Object
        Return obj.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(obj, args)
    End Function

    Public Function GetField(obj As Object, name As String) As Object
        Return obj.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(obj)
    End Function

    Public Sub SetField(obj As Object, name As String, value As Object)
        obj.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(obj, value)
    End Sub

    ''' <summary>Types the text into the box as the keyboard does (MaxLength and ReadOnly apply): a WM_CHAR for each character.</summary>
    Public Sub Tippen(box As TextBoxBase, text As String)
        For Each c In text
            CallPrivate(box, "WndProc", Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
        Next
    End Sub

    Public Sub Click(obj As Object, handler As String)
        CallPrivate(obj, handler, obj, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Answers the next modal dialogs while the body runs: for each dialog that opens, the next
    ''' answer is used: a button text ("Yes", "OK", "No") or, for a file or folder dialog, a path.
    ''' Returns the texts of the message boxes seen.
    ''' </summary>
    Public Function Answering(body As Action, ParamArray antworten As String()) As List(Of String)
        Dim gesehen As New List(Of String)
        Dim offen As New Queue(Of String)(antworten)
        Dim bekannt As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If bekannt.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                                   bekannt.Add(f)
                                   gesehen.Add(Texte(f))
                                   Beantworten(f, If(offen.Count > 0, offen.Dequeue(), "OK"))
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Stop()
        End Try
        Return gesehen
    End Function

    Private Function Texte(c As Control) As String
        Dim s As String = c.Text
        For Each k As Control In c.Controls
            s &= " | " & Texte(k)
        Next
        Dim feld = c.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If feld IsNot Nothing Then s &= " | " & CStr(feld.GetValue(c))
        Return s
    End Function

    Private Iterator Function Alle(c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u In Alle(k)
                Yield u
            Next
        Next
    End Function

    Private Sub Beantworten(f As Form, antwort As String)
        If antwort.Contains("/") Then
            ' a file dialog: the path goes into its name box, then its accept button
            Dim namenfeld = Alle(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If namenfeld IsNot Nothing Then
                namenfeld.Text = antwort
            Else
                Dim tb = Alle(f).OfType(Of TextBox).FirstOrDefault()
                If tb IsNot Nothing Then tb.Text = antwort
            End If
            Dim knopf = If(f.AcceptButton, Alle(f).OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "OK"))
            knopf.PerformClick()
        Else
            Dim knopf = Alle(f).OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = antwort)
            If knopf IsNot Nothing Then
                knopf.PerformClick()
            Else
                f.DialogResult = DirectCast([Enum].Parse(GetType(DialogResult), antwort), DialogResult)
            End If
        End If
    End Sub

End Module

Public Module Sichtbarkeit
    ''' <summary>The control's own Visible setting, whether or not its tab is the one shown.</summary>
    Public Function Gesetzt(c As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(c))
    End Function
End Module
