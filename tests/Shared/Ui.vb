' Drives the programs' forms from a test as a user would: on a Windows Forms thread of its own,
' with modal dialogs and message boxes answered by pressing their buttons.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui

    ''' <summary>
    ''' Runs Body on a new STA thread, the way a program's main thread runs, and rethrows what it
    ''' threw.
    ''' </summary>
    Public Sub Run(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Worker As New Threading.Thread(Sub()
                                               Try
                                                   Body()
                                               Catch ex As Exception
                                                   Failure = ex
                                               End Try
                                           End Sub)
        Worker.SetApartmentState(Threading.ApartmentState.STA)
        Worker.Start()
        If Not Worker.Join(120000) Then Throw New TimeoutException("The form thread did not finish.")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Public Function Find(Of T As Control)(ByVal Owner As Control, ByVal Name As String) As T
        Dim Found() As Control = Owner.Controls.Find(Name, True)
        If Found.Length = 0 Then Throw New ArgumentException("No control named " & Name)
        Return DirectCast(Found(0), T)
    End Function

    ''' <summary>
    ''' Pumps messages until Condition holds or Seconds pass; returns whether it held.
    ''' </summary>
    Public Function WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 10) As Boolean
        Dim Deadline As DateTime = DateTime.Now.AddSeconds(Seconds)
        While Not Condition()
            If DateTime.Now > Deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Once a form whose type is named TypeName is shown (a dialog, or "MessageBoxForm" for a
    ''' message box), hands it to Reply, which presses one of its buttons.
    ''' </summary>
    Public Sub Answer(ByVal TypeName As String, ByVal Reply As Action(Of Form))
        Dim Poll As New Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  Dim Open As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(
                                      Function(Candidate) Candidate.GetType().Name = TypeName AndAlso Candidate.Visible)
                                  If Open IsNot Nothing Then
                                      Poll.Stop()
                                      Reply(Open)
                                  End If
                              End Sub
        Poll.Start()
    End Sub

    ''' <summary>
    ''' Once a message box is shown, keeps its text in Shown and presses its OK button.
    ''' </summary>
    Public Sub AnswerMessage(ByVal Shown As List(Of String))
        Answer("MessageBoxForm", Sub(Box)
                                     ' Mono's message box keeps its text in this field.
                                     Shown.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
                                     Press(Box, "OK")
                                 End Sub)
    End Sub

    ''' <summary>
    ''' Presses the button whose text is Text on a dialog or message box.
    ''' </summary>
    Public Sub Press(ByVal Owner As Form, ByVal Text As String)
        For Each Item As Control In AllControls(Owner)
            If TypeOf Item Is Button AndAlso Item.Text.Replace("&", "") = Text Then
                DirectCast(Item, Button).PerformClick()
                Return
            End If
        Next
        Throw New ArgumentException("No button " & Text & " on " & Owner.GetType().Name)
    End Sub

    ''' <summary>
    ''' Clicks a link as the mouse does: its Click, then its LinkClicked.
    ''' </summary>
    Public Sub Click(ByVal Link As LinkLabel)
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(Control).GetMethod("OnClick", Flags).Invoke(Link, {EventArgs.Empty})
        GetType(LinkLabel).GetMethod("OnLinkClicked", Flags).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
    End Sub

    Public Iterator Function AllControls(ByVal Owner As Control) As IEnumerable(Of Control)
        For Each Child As Control In Owner.Controls
            Yield Child
            For Each Inner As Control In AllControls(Child)
                Yield Inner
            Next
        Next
    End Function

End Module
