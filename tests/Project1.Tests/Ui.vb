Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

''' <summary>
''' Runs the tests on one UI thread, starts the capture screen as the program does, and answers
''' message boxes as a user would.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uithread As Thread
    ''' <summary>The text of the last message box that was answered.</summary>
    Public Said As String

    Public Sub Run(ByVal body As Action)
        SyncLock work
            If uithread Is Nothing Then
                uithread = New Thread(Sub()
                                          For Each a As Action In work.GetConsumingEnumerable()
                                              a()
                                          Next
                                      End Sub)
                uithread.IsBackground = True
                uithread.SetApartmentState(ApartmentState.STA)
                uithread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         err = ex
                     End Try
                     done.Set()
                 End Sub)
        done.WaitOne()
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    Public Function ProgramDir() As String
        Return IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    End Function

    ''' <summary>
    ''' Closes the capture screen if it is open, puts ini beside the program as VBNETDX.ini (none
    ''' when Nothing), then opens a new capture screen.
    ''' </summary>
    Public Function Start(Optional ByVal ini As String = Nothing) As Form1
        Dim ffnm As String = IO.Path.Combine(ProgramDir(), "VBNETDX.ini")
        If Form1.DefInstance.Visible Then Form1.DefInstance.Close()
        File.Delete(ffnm)
        If ini IsNot Nothing Then File.WriteAllText(ffnm, ini)
        Form1.DefInstance.Show()
        Application.DoEvents()
        File.Delete(ffnm)
        Return Form1.DefInstance
    End Function

    ''' <summary>
    ''' Opens the AVI conversion screen as a user does: 戻る, then AVI作成 on the settings screen,
    ''' which is then closed.
    ''' </summary>
    Public Function OpenForm9() As Form9
        Dim f As Form1 = Start()
        Later(Sub()
                  form2obj.Button2.PerformClick()
                  form2obj.Close()
              End Sub)
        f.Command3.PerformClick()
        Return Form9.DefInstance
    End Function

    ''' <summary>
    ''' Chooses the search range y/m/d to em/ed on Form9.
    ''' </summary>
    Public Sub SetRange(ByVal f As Form9, ByVal y As String, ByVal m As String, ByVal d As String, ByVal em As String, ByVal ed As String)
        f._Combo1_0.Text = y
        f._Combo2_0.Text = m
        f.ComboBox1.Text = em
        f._Combo3_0.Text = d
        f._Combo3_1.Text = ed
    End Sub

    ''' <summary>
    ''' A new empty folder for the test's files.
    ''' </summary>
    Public Function NewDir() As String
        Dim d As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Answers the next message box with result, and keeps its text in Said.
    ''' </summary>
    Public Sub Answer(ByVal result As DialogResult)
        Dim t As New System.Windows.Forms.Timer()
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       t.Dispose()
                                       Said = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                       f.DialogResult = result
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Does act once the program waits for the user again, for example in a modal screen.
    ''' </summary>
    Public Sub Later(ByVal act As Action)
        Dim t As New System.Windows.Forms.Timer()
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Raises an event of a control or timer as a user's click or the clock would, through its
    ''' protected On method (OnClick, OnTick).
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal onMethod As String)
        target.GetType().GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Lets the forms run until cond holds, for at most ten seconds.
    ''' </summary>
    Public Sub WaitFor(ByVal cond As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until cond()
            Assert.True(Now < until, "timed out")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Module
