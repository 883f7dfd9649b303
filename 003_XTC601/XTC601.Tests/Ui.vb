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

    ''' <summary>
    ''' Runs Body on the program's thread. Each message box it raises is answered with the next
    ''' of Buttons ("Yes", "No", "OK", "Cancel"), or with its first button when none is left.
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
    ''' Sets up as GLOBALS.Main does, once, then runs a message loop.
    ''' </summary>
    Private Sub RunLoop()
        XTC601.GlobalModule.Initialise()
        Host = New Control()
        Host.CreateControl()
        Dim Answerer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler Answerer.Tick, AddressOf Answer
        Ready.Set()
        Application.Run()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If F.GetType().Name <> "MessageBoxForm" OrElse Not F.Visible Then Continue For
            Dim Wanted As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
            Titles.Add(F.Text)
            Texts.Add(CStr(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)))
            For Each B In F.Controls.OfType(Of Button)()
                If Wanted Is Nothing OrElse B.Text = Wanted Then B.PerformClick() : Exit For
            Next
        Next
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
