Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread with its own message loop, as the game runs, and answers the
''' windows and message boxes that a test expects, in the order it expects them.
''' </summary>
Public Module Ui

    Private Pump As Control
    Private Watch As System.Windows.Forms.Timer
    Private ReadOnly Expected As New List(Of Tuple(Of String, Func(Of Form, Boolean), Action(Of Form)))
    Private Seen As New List(Of String)

    ''' <summary>The game's default form instances.</summary>
    Friend ReadOnly Property Jeu() As ArmureDeluxe.My.MyProject.MyForms
        Get
            Return ArmureDeluxe.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs Body on the UI thread and rethrows what it throws.</summary>
    Sub Run(ByVal Body As Action)
        If Pump Is Nothing Then
            Dim Ready As New ManualResetEvent(False)
            Dim T As New Thread(Sub()
                                    Pump = New Control()
                                    Pump.CreateControl()
                                    Watch = New System.Windows.Forms.Timer() With {.Interval = 40}
                                    AddHandler Watch.Tick, AddressOf Answer
                                    Watch.Start()
                                    Ready.Set()
                                    Application.Run()
                                End Sub)
            T.SetApartmentState(ApartmentState.STA)
            T.IsBackground = True
            T.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEvent(False)
        Pump.BeginInvoke(New MethodInvoker(Sub()
                                               Expected.Clear()
                                               Seen.Clear()
                                               Try
                                                   Body()
                                                   If Expected.Count > 0 Then Throw New Xunit.Sdk.XunitException("Never shown: " & Expected(0).Item1)
                                               Catch ex As Exception
                                                   Failure = ex
                                               End Try
                                               Done.Set()
                                           End Sub))
        If Not Done.WaitOne(TimeSpan.FromSeconds(90)) Then Throw New TimeoutException("The test's windows did not close; still expected: " & String.Join(", ", Expected.Select(Function(E) E.Item1)))
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>
    ''' Expects a window whose Name is Key, or whose title ends with Key (a message box), and once
    ''' Ready holds for it, answers it with Act.
    ''' </summary>
    Sub Expect(ByVal Key As String, ByVal Act As Action(Of Form), Optional ByVal Ready As Func(Of Form, Boolean) = Nothing)
        Expected.Add(Tuple.Create(Key, If(Ready, Function(F As Form) True), Act))
    End Sub

    ''' <summary>Expects a message box with this title ending, and closes it.</summary>
    Sub ExpectBox(ByVal Key As String)
        Expect(Key, Sub(F) F.Close())
    End Sub

    ''' <summary>The titles of the message boxes and names of the windows answered so far.</summary>
    ReadOnly Property Answered() As List(Of String)
        Get
            Return Seen
        End Get
    End Property

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        If Expected.Count = 0 Then Exit Sub
        Dim Head = Expected(0)
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If F.Visible AndAlso (F.Name = Head.Item1 OrElse F.Text.EndsWith(Head.Item1)) AndAlso Head.Item2.Invoke(F) Then
                Expected.RemoveAt(0)
                Seen.Add(Head.Item1)
                ' Posted, so that this tick ends first: a dialog that the answer opens is answered
                ' by later ticks.
                Pump.BeginInvoke(New MethodInvoker(Sub() Head.Item3.Invoke(F)))
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>Clicks a control or menu item as a player would.</summary>
    Sub Click(ByVal Target As Object)
        If TypeOf Target Is ToolStripItem Then
            CType(Target, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Lets the message loop run for the given time.</summary>
    Sub Wait(ByVal Milliseconds As Integer)
        Dim Until As DateTime = DateTime.Now.AddMilliseconds(Milliseconds)
        Do While DateTime.Now < Until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs Body in a new working directory that holds the game's art and Quiz de Base, and these
    ''' category files, written by the test from Quiz de Base.
    ''' </summary>
    Sub InFolder(ByVal Categories() As String, ByVal Body As Action)
        Dim Home As String = Environment.CurrentDirectory
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        For Each File As String In IO.Directory.GetFiles(Home)
            If {".gif", ".jpg", ".bmp", ".qad"}.Contains(IO.Path.GetExtension(File)) Then IO.File.Copy(File, IO.Path.Combine(Folder, IO.Path.GetFileName(File)))
        Next
        For Each Category As String In Categories
            IO.File.Copy(IO.Path.Combine(Home, "Quizbase.qad"), IO.Path.Combine(Folder, Category))
        Next
        Environment.CurrentDirectory = Folder
        Try
            Body()
        Finally
            Environment.CurrentDirectory = Home
            IO.Directory.Delete(Folder, True)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a game from «Débuter une partie» with these players, each choosing Quiz de Base in
    ''' Categorie; a player whose Computer entry is True plays as «Joueur Virtuel».
    ''' </summary>
    Sub StartGame(ByVal Names() As String, ByVal Computer() As Boolean)
        StylSort = 0
        CandleOrdi = 0
        Expect("Joueurs", Sub(F)
                              For Row As Integer = 1 To 4
                                  Nom(Row).Text = If(Row <= Names.Length, Names(Row - 1), "")
                                  Click(If(Row <= Names.Length AndAlso Computer(Row - 1), OptCompu(Row), OptHuman(Row)))
                                  If Row <= Names.Length Then Click(Categories(Row))
                              Next
                              Click(Jeu.Joueurs.Starting)
                          End Sub)
        For Each Name As String In Names
            Expect("Categorie", Sub(F)
                                    If Not CheckCat(1).Checked Then Click(CheckCat(1))
                                    Click(Jeu.Categorie.Starting)
                                End Sub)
        Next
        Expect("Pensee", Sub(F) Click(Jeu.Pensee.FermerActiv))
        Click(Board().DebuterPartie)
    End Sub

    ''' <summary>
    ''' Starts a game as StartGame does, runs Body on the board, and ends the game with «Terminer
    ''' une partie», whatever Body does.
    ''' </summary>
    Sub PlayGame(ByVal Names() As String, ByVal Computer() As Boolean, ByVal Body As Action(Of Quete))
        StartGame(Names, Computer)
        Try
            Body(Board())
        Finally
            Click(Board().TerminerUnePartieToolStripMenuItem)
        End Try
    End Sub

    ''' <summary>
    ''' The game's main window, as the application object names it, shown once for the whole run.
    ''' </summary>
    Function Board() As Quete
        Dim App As New ArmureDeluxe.My.MyApplication()
        GetType(ArmureDeluxe.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
        Dim Main As Form = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App)
        If Not Main.Visible Then
            Main.Show()
            Opened = StateOf(Main)
        End If
        Return Main
    End Function

    ''' <summary>The board's state as its Load left it, when the board first opened.</summary>
    Friend Opened As Object()

    ''' <summary>
    ''' What shows whether a game is on: the picture's Left, the visible panels, the two menu items
    ''' and the button, then the active cards and the questions in each category.
    ''' </summary>
    Friend Function StateOf(ByVal B As Quete) As Object()
        Dim Panels() As Control = {B.PanelHelmet, B.PanelBreast, B.PanelBelt, B.PanelSword, B.PanelShield, B.PanelShoes, B.PanelPlayer, B.PanelCandle}
        Return {B.PictureBox1.Left, String.Join(",", Panels.Where(Function(P) P.Visible).Select(Function(P) P.Name)),
                B.DébuterUnePartieToolStripMenuItem.Enabled, B.TerminerUnePartieToolStripMenuItem.Enabled, B.DebuterPartie.Visible,
                String.Join("", Enumerable.Range(1, 79).Select(Function(N) CardActiv(N))), String.Join(",", Enumerable.Range(1, 14).Select(Function(N) VolData(N)))}
    End Function

End Module
