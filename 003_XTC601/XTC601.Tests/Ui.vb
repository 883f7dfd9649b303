''' <summary>
''' The program's forms are default instances (My.Forms), which Visual Basic keeps per thread, and
''' a control belongs to the thread that made it; so each test runs its body on one long-lived
''' thread with a message loop, as the program does. Ui also answers the message boxes that a body
''' raises, since MsgBox is modal.
''' </summary>
Public Module Ui
    Private Host As Control
    Private ReadOnly Ready As New Threading.ManualResetEvent(False)
    Private ReadOnly Answers As New Queue(Of String)
    ''' <summary>Titles of the message boxes answered so far, oldest first.</summary>
    Public ReadOnly Titles As New List(Of String)
    ''' <summary>Texts of the message boxes answered so far, oldest first.</summary>
    Public ReadOnly Texts As New List(Of String)
    Private Answered As Form
    Private AnsweredAt As Date
    ''' <summary>The modal windows answered so far, which their ShowDialog leaves undisposed.</summary>
    Private ReadOnly Dialogs As New List(Of Form)

    ''' <summary>
    ''' Runs Body on the program's thread. Each modal window it raises is answered with the next
    ''' of Buttons ("Yes", "No", "OK", "Cancel", "=text"); a message box with its first button when
    ''' none is left.
    ''' </summary>
    Public Sub Run(ByVal Body As Action, ByVal ParamArray Buttons() As String)
        If Host Is Nothing Then
            Dim T As New Threading.Thread(AddressOf RunLoop)
            T.IsBackground = True
            T.SetApartmentState(Threading.ApartmentState.STA)
            T.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        Host.Invoke(New MethodInvoker(Sub()
                                          Titles.Clear()
                                          Texts.Clear()
                                          Answers.Clear()
                                          For Each B In Buttons
                                              Answers.Enqueue(B)
                                          Next
                                          Try
                                              Body()
                                          Catch ex As Exception
                                              Failure = ex
                                          End Try
                                      End Sub))
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' The thread's message loop is the program's own: GLOBALS.Main, which shows the connection
    ''' console.
    ''' </summary>
    Private Sub RunLoop()
        Host = New Control()
        Host.CreateControl()
        Dim Answerer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler Answerer.Tick, AddressOf Answer
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Host.Invoke(New MethodInvoker(AddressOf Shutdown))
        Ready.Set()
        XTC601.GLOBALS.Main()
    End Sub

    ''' <summary>
    ''' The runner unloads the tests' domain at the end. Every window closes, and each dialog and
    ''' form of the program is disposed here, on its own thread, so that none is left to the
    ''' finalizer: a finalized window lays out its owner, whose font may be gone by then.
    ''' </summary>
    Private Sub Shutdown()
        Application.Exit()
        Dim Forms As XTC601.My.MyProject.MyForms = XTC601.My.MyProject.Forms
        For Each Field In Forms.GetType().GetFields().Where(Function(x) GetType(Form).IsAssignableFrom(x.FieldType))
            Dialogs.Add(CType(Field.GetValue(Forms), Form))
        Next
        For Each F In Dialogs.Where(Function(x) x IsNot Nothing AndAlso Not x.IsDisposed)
            F.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Answers the topmost modal window. A message box is recorded and answered with the button
    ''' named by the next answer; another dialog takes an answer "=text" as text typed into its
    ''' box and then its accept button, and "Cancel" as its cancel button.
    ''' </summary>
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
        ' A window just answered may take a moment to close.
        If F Is Nothing OrElse (F Is Answered AndAlso Now < AnsweredAt.AddMilliseconds(500)) Then Exit Sub
        Answered = F
        AnsweredAt = Now
        Dialogs.Add(F)
        Dim Wanted As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
        If F.GetType().Name = "MessageBoxForm" Then
            Titles.Add(F.Text)
            Texts.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
            Click(F.Controls.OfType(Of Button)().FirstOrDefault(Function(x) Wanted Is Nothing OrElse x.Text = Wanted))
        ElseIf Wanted = "Cancel" Then
            Click(CType(F.CancelButton, Button))
        Else
            F.Controls.OfType(Of TextBox)().First().Text = Wanted.Substring(1)
            Click(CType(F.AcceptButton, Button))
        End If
    End Sub

    ''' <summary>
    ''' Clicks once this tick is over: a timer does not tick again while its handler runs, and the
    ''' click may raise a message box of its own.
    ''' </summary>
    Private Sub Click(ByVal B As Button)
        B.BeginInvoke(New MethodInvoker(AddressOf B.PerformClick))
    End Sub

    ''' <summary>
    ''' Lets the program's timers and polls run for about Seconds, as a user waiting would.
    ''' </summary>
    Public Sub Wait(ByVal Seconds As Double)
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        Do While Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
