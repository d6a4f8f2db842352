<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's modules reach the form through its default instance, which belongs to the thread
''' that made it, so the tests work the form on one thread of their own, as a user would.
''' </summary>
Friend NotInheritable Class Gui

    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal oldFd As Integer, ByVal newFd As Integer) As Integer

    Private Shared ReadOnly marshal As Control = StartThread()

    Private Shared Function StartThread() As Control
        Dim made As New ManualResetEventSlim()
        Dim target As Control = Nothing
        Dim uiThread As New Thread(Sub()
                                       target = New Control()
                                       target.CreateControl()
                                       made.Set()
                                       Application.Run()
                                   End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        made.Wait()
        Return target
    End Function

    Public Shared ReadOnly Property CfgPath As String
        Get
            Return Path.Combine(GeoKoord.My.MyProject.Application.Info.DirectoryPath, "GeoKoord.cfg")
        End Get
    End Property

    ''' <summary>A first start of the program: no registry values, and the given name file.</summary>
    Public Shared Sub Start(Optional ByVal cfgLines As String() = Nothing)
        Registry.CurrentUser.DeleteSubKeyTree("GeoKoord", False)
        File.Delete(CfgPath)
        If cfgLines IsNot Nothing Then File.WriteAllLines(CfgPath, cfgLines)
        Restart()
    End Sub

    ''' <summary>Closes the window and starts again with what is stored and no names in memory.</summary>
    Public Shared Sub Restart()
        Array.Clear(GeoKoord.Data.koord, 0, GeoKoord.Data.koord.Length)
        marshal.Invoke(Sub()
                           GeoKoord.My.MyProject.Forms.FrmMain = Nothing
                           GeoKoord.My.MyProject.Forms.FrmMain.Show()
                       End Sub)
    End Sub

    ''' <summary>Works the window shown now on its own thread.</summary>
    Public Shared Sub Run(ByVal action As Action(Of FrmMain))
        marshal.Invoke(Sub() action(GeoKoord.My.MyProject.Forms.FrmMain))
    End Sub

    ''' <summary>What the work prints on standard output, where the shell32 stand-in writes.</summary>
    Public Shared Function Printed(ByVal action As Action(Of FrmMain)) As String
        Dim capture As String = Path.GetTempFileName()
        Using stream As New FileStream(capture, FileMode.Create)
            Dim saved As Integer = dup(1)
            dup2(stream.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            Try
                Run(action)
            Finally
                dup2(saved, 1)
            End Try
        End Using
        Dim text As String = File.ReadAllText(capture)
        File.Delete(capture)
        Return text
    End Function

    ''' <summary>The window that the work shows over the form, closed again; Nothing if none.</summary>
    Public Shared Function Shown(ByVal action As Action(Of FrmMain)) As Form
        Dim work As IAsyncResult = marshal.BeginInvoke(Sub() action(GeoKoord.My.MyProject.Forms.FrmMain))
        Dim dialog As Form = Nothing
        Do Until work.IsCompleted
            Thread.Sleep(100)
            marshal.Invoke(Sub()
                               For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                   If open IsNot GeoKoord.My.MyProject.Forms.FrmMain Then dialog = open : open.Close()
                               Next
                           End Sub)
        Loop
        marshal.EndInvoke(work)
        Return dialog
    End Function

    ''' <summary>Runs one of the form's private subs, as its buttons do.</summary>
    Public Shared Sub CallPrivate(ByVal form As FrmMain, ByVal name As String)
        GetType(FrmMain).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
    End Sub

End Class
