Imports System.Collections.Concurrent
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs each test on one Windows Forms thread, as the program runs, on the stand-in machine
' that stubs/machine lays out; every message box met is closed and its caption noted in Boxes.
Module Desk
    Public ReadOnly Boxes As New List(Of String)
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly UiThread As Thread = StartUiThread()

    Private Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler closer.Tick, Sub()
                                                            For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Name.EndsWith("MessageBoxForm")).ToList()
                                                                Boxes.Add(box.Text)
                                                                box.Close()
                                                            Next
                                                        End Sub
                                closer.Start()
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    Sub OnDesk(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Starts the main form as the program does, on the given build and command line.
    Function Start(build As String, ParamArray args As String()) As WelmeMex
        Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows NT\CurrentVersion", "CurrentBuildNumber", build)
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
        My.MyProject.Forms.WelmeMex = Nothing
        Boxes.Clear()
        Dim form = My.MyProject.Forms.WelmeMex
        form.Show()
        Return form
    End Function

    ' Selects a page's node, as a click in the tree does, then clicks the control and gives
    ' back the captions of the message boxes it showed.
    Function Click(form As WelmeMex, node As String, control As Control) As String()
        form.TreeView_Common.SelectedNode = form.TreeView_Common.Nodes(node)
        Boxes.Clear()
        If TypeOf control Is Button Then DirectCast(control, Button).PerformClick() Else control.GetType.GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Return Boxes.ToArray()
    End Function

    Function GetValue(key As String, name As String) As Object
        Return Registry.GetValue(key, name, Nothing)
    End Function

    ' Waits for a stand-in Windows program to record a line that holds the given text.
    Function StandIn(text As String) As Boolean
        Dim log = Environment.GetEnvironmentVariable("STANDIN_LOG")
        For i = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllLines(log).Any(Function(l) l.Contains(text)) Then Return True
            Thread.Sleep(100)
        Next
        Return False
    End Function
End Module
