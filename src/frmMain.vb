Imports System.IO

Public Class frmMain
    Private WithEvents _Downloader As Downloader

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.DoEvents()
        Application.Run(New frmMain)
        My.Settings.Save()
        Application.Exit()
    End Sub
    Private Sub txtURL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtURL.GotFocus
        ' This must match the placeholder set in LostFocus, or the hint won't clear.
        If txtURL.Text = "Enter URL or email address here" Then
            txtURL.Text = String.Empty
        End If
    End Sub
    Private Sub txtURL_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtURL.LostFocus
        If txtURL.Text = String.Empty Then
            txtURL.Text = "Enter URL or email address here"
        End If
    End Sub
    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub cmdDownload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDownload.Click
        Try
            _Downloader = New Downloader
            _Downloader.DownloadFile(txtURL.Text, _
                                            (New FileInfo(Application.ExecutablePath)).DirectoryName + GetFileName(txtURL.Text))
        Catch ex As Exception
            MessageBox.Show("Download Error : " + ex.Message)
        End Try
    End Sub
    Private Function GetFileName(ByVal URL As String) As String
        ' returns a filename depending on User Entered URL
        If URL.IndexOf("/"c) = -1 Then
            Return String.Empty
        Else
            ' The leading backslash lets the result be appended straight to DirectoryName,
            ' which has no trailing separator. For example, "a/b/server.jar" gives
            ' "\server.jar".
            Return "\" + URL.Substring(URL.LastIndexOf("/"c) + 1)
        End If
    End Function

    Private Sub _Downloader_DownloadStarted(ByVal Length As Long) Handles _Downloader.DownloadStarted
        ' a download has started
        ProgBar.Value = 0
        ' Convert.ToInt32 throws OverflowException for lengths above Int32.MaxValue.
        ProgBar.Maximum = Convert.ToInt32(Length)
    End Sub
    Private Sub _Downloader_DownloadFinished() Handles _Downloader.DownloadFinished
        ' download finished succesfully
        Dim Select_Ram As Integer
        ' When the box is checked and holds a whole number, the typed value wins over the preset
        ' list. Otherwise the trackbar's stop decides, as the options window shows it.
        If Form1.ManualMemCheckBox.CheckState = CheckState.Checked AndAlso Integer.TryParse(Form1.ManualMemTextBox.Text, Nothing) Then
            Select_Ram = Form1.ManualMemTextBox.Text
        ElseIf Form1.MemTrackBar.Value = 0 Then
            Select_Ram = 512
        ElseIf Form1.MemTrackBar.Value = 1 Then
            Select_Ram = 1024
        ElseIf Form1.MemTrackBar.Value = 2 Then
            Select_Ram = 1536
        ElseIf Form1.MemTrackBar.Value = 3 Then
            Select_Ram = 2048
        ElseIf Form1.MemTrackBar.Value = 4 Then
            Select_Ram = 2560
        ElseIf Form1.MemTrackBar.Value = 5 Then
            Select_Ram = 3072
        ElseIf Form1.MemTrackBar.Value = 6 Then
            Select_Ram = 3584
        ElseIf Form1.MemTrackBar.Value = 7 Then
            Select_Ram = 4096
        ElseIf Form1.MemTrackBar.Value = 8 Then
            Select_Ram = 4608
        End If

        Dim Select_Ram_Minimum As Integer
        ' VB's / returns a Double, and assigning it to an Integer rounds half to even. So a
        ' custom 1025 gives 512, while every preset halves exactly (1536 gives 768).
        Select_Ram_Minimum = Select_Ram / 2

        ' The bar shows full whatever position was last reported.
        ProgBar.Value = ProgBar.Maximum
        MessageBox.Show("Downloaded Succesfuly! Setting up now...")
        Using writer As New StreamWriter("batst.bat")
            ' Example output is "java -Xmx1024M -Xms512M -jar craftbukkit.jar". The relative
            ' file name resolves against the current working directory.
            writer.WriteLine("java -Xmx" & Select_Ram & "M -Xms" & Select_Ram_Minimum & "M -jar craftbukkit.jar")
        End Using
    End Sub
    Private Sub _Downloader_DownloadError(ByVal ex As System.Exception) Handles _Downloader.DownloadError
        ' error downloading the file
        MessageBox.Show("Error = " + ex.Message)
    End Sub
    Private Sub _Downloader_ProgressChanged(ByVal pos As Long) Handles _Downloader.ProgressChanged
        ' current number of bytes we have downloaded
        ProgBar.Value = Convert.ToInt32(pos)
        lblProgress.Text = Downloader.AddSuffix(pos) + " of " + Downloader.AddSuffix(ProgBar.Maximum) + " @ "
        ' allow other processes to continue(so we dont look like were hanging)
        Application.DoEvents()
    End Sub

    ' this program will simply download a file given a url and place it in the save directory
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProgress.Text = String.Empty
        Form1.Show()
    End Sub

    Private Sub txtURL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtURL.TextChanged

    End Sub

    Private Sub ProgBar_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblProgress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblProgress.Click

    End Sub

End Class
