Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread, where the program's default form instances live. The run
''' starts as a fresh install, with its settings kept in a new folder of its own; then Main is shown
''' as the program shows it, so its Load runs once per process, and the thread pumps messages.
''' </summary>
Friend Module Ui
    Private Host As Control
    Private ReadOnly Started As New Object

    Private Sub Start()
        Dim Ready As New ManualResetEvent(False)
        Dim UiThread As New Thread(
            Sub()
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
                Host = New Control()
                Host.CreateControl()
                My.Forms.Main.Show()
                Ready.Set()
                Application.Run()
            End Sub)
        UiThread.IsBackground = True
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        Ready.WaitOne()
    End Sub

    Friend Sub Run(ByVal Action As Action)
        SyncLock Started
            If Host Is Nothing Then Start()
        End SyncLock
        Dim Failure As Exception = Nothing
        Host.Invoke(New Action(
            Sub()
                Try
                    Action()
                Catch ex As Exception
                    Failure = ex
                End Try
            End Sub))
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' Types as a user does: the box's tab comes to the front, the box takes the focus, then its
    ''' text changes.
    ''' </summary>
    Friend Sub TypeInto(ByVal Box As TextBox, ByVal Text As String)
        Dim Page As Control = Box.Parent
        While Not TypeOf Page Is TabPage
            Page = Page.Parent
        End While
        My.Forms.Main.TabFactsMain.SelectedTab = CType(Page, TabPage)
        Box.Focus()
        Box.Text = Text
    End Sub
End Module
