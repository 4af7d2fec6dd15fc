Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The tests' forms share one X display under Mono: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's body on a thread of its own, as the program's UI thread: My.Forms keeps one
''' set of default forms a thread, so each test starts with new ones. The working directory is a
''' new empty folder, and each message box that opens is answered with Answer, its text kept.
''' </summary>
Friend Class Ui
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes

    Public Shared Sub Run(ByVal body As Action(Of Ui))
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Dim ui As New Ui
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, AddressOf ui.AnswerMessages
                timer.Start()
                Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
                Environment.CurrentDirectory = folder
                Try
                    body(ui)
                Catch ex As Exception
                    failure = ex
                Finally
                    timer.Dispose()
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        form.Dispose()
                    Next
                    Environment.CurrentDirectory = Path.GetTempPath()
                    Directory.Delete(folder, True)
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Opens the download window as the program does, its Load opening the options window, past
    ''' the first launch so that no information message shows.
    ''' </summary>
    Public Function Start() As frmMain
        Bukkit_Configurator.My.MySettings.Default.Runnedbefore = 1
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    Public ReadOnly Property Options As Form1
        Get
            Return Bukkit_Configurator.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Raises an event that no public call raises, such as Scroll or KeyPress.</summary>
    Public Shared Sub Raise(ByVal control As Control, ByVal name As String, ByVal e As EventArgs)
        control.GetType().GetMethod("On" + name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    Private Sub AnswerMessages(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
            box.DialogResult = Answer
        Next
    End Sub
End Class
