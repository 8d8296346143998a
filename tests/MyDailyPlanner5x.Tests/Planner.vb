Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread, as the program's code runs on its own, so that the sections
''' reach the same default main window (My.Forms is kept per thread).
''' </summary>
Friend Module Planner
    Private ReadOnly testBodies As New Concurrent.BlockingCollection(Of Action)

    Friend Sub OnUiThread(ByVal body As Action)
        Static uiThread As Thread
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      For Each queued As Action In testBodies.GetConsumingEnumerable()
                                          queued()
                                      Next
                                  End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        testBodies.Add(Sub()
                           Try
                               body()
                           Catch ex As Exception
                               failure = ex
                           End Try
                           done.Set()
                       End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Friend ReadOnly Property Forms As Global.My_Daily_Planner_5.x.My.MyProject.MyForms
        Get
            Return Global.My_Daily_Planner_5.x.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Global.My_Daily_Planner_5.x.My.MySettings
        Get
            Return Global.My_Daily_Planner_5.x.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Main As my_Daily_PlannerForm
        Get
            Return Forms.my_Daily_PlannerForm
        End Get
    End Property

    ''' <summary>
    ''' Points the settings at a new empty data folder and sets the tabs and options back to
    ''' their defaults. Returns the folder.
    ''' </summary>
    Friend Function UseNewData() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "planner-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Settings.SaveMeetingsPath = Path.Combine(folder, "Meetings.txt")
        Settings.SaveTasksPath = Path.Combine(folder, "Tasks.txt")
        Settings.SaveSubjectsPath = Path.Combine(folder, "Subjects.txt")
        Settings.SaveNotes1Path = Path.Combine(folder, "Notes1.rtf")
        Settings.ProgramFolderPath = Path.GetDirectoryName(GetType(Settings).Assembly.Location)
        Settings.Tab1Section = "Tasks"
        Settings.Tab2Section = "Notes"
        Settings.Tab3Section = "Meetings"
        Settings.UseNotifications = "YES"
        Settings.EnableHide = False
        Return folder
    End Function

    ''' <summary>
    ''' Starts a new main window on a new empty data folder. Returns the folder.
    ''' </summary>
    Friend Function StartWithNewData() As String
        Dim folder As String = UseNewData()
        Restart()
        Return folder
    End Function

    ''' <summary>
    ''' Closes the main window and shows a new one, as the next start of the program does.
    ''' </summary>
    Friend Sub Restart()
        Forms.my_Daily_PlannerForm = Nothing
        Forms.my_Daily_PlannerForm.Show()
    End Sub

    ''' <summary>
    ''' Raises a control's event the way a user's action does, through its protected On... method.
    ''' </summary>
    Friend Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    Friend Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal dialog, and answers the dialog from a timer while it is
    ''' open, as a user would. Returns False when no dialog was shown.
    ''' </summary>
    Friend Function AnswerDialog(ByVal opens As Action, ByVal answer As Action(Of Form)) As Boolean
        Dim answered As Boolean
        Dim waiter As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler waiter.Tick, Sub()
                                    For Each openForm As Form In Application.OpenForms
                                        If openForm.Modal Then
                                            waiter.Stop()
                                            answered = True
                                            answer(openForm)
                                            Exit For
                                        End If
                                    Next
                                End Sub
        waiter.Start()
        opens()
        waiter.Stop()
        Return answered
    End Function

    ''' <summary>
    ''' Runs an action that shows a message box and closes the box. Returns its caption and text as
    ''' "caption: text", or Nothing when no box was shown.
    ''' </summary>
    Friend Function MessageShownBy(ByVal opens As Action) As String
        Dim shown As String = Nothing
        AnswerDialog(opens, Sub(box)
                                shown = box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                                box.Close()
                            End Sub)
        Return shown
    End Function
End Module
