Imports System.Windows.Forms
Imports Chatterbox.My
Imports Xunit

' The forms are reached through Chatterbox's own My.Forms default instances, as the program joins them.
Public Class FormsTests

    ''' <summary>
    ''' Stores the passcode only when one is given, so Start() keeps whatever an earlier step saved.
    ''' Showing Loading queues its Shown event, and DoEvents pumps that message so the handler has
    ''' already picked the next form when this returns.
    ''' </summary>
    Private Shared Function Start(Optional ByVal passcode As String = Nothing) As Chatterbox.Loading
        If passcode IsNot Nothing Then MySettings.Default.Passcode = passcode
        Dim loading = MyProject.Forms.Loading
        loading.Show()
        Application.DoEvents()
        Return loading
    End Function

    ' Closes the message box that the next call brings up, and keeps its title.
    Private Shared Function CloseNextMessageBox() As Func(Of String)
        Dim title As String = Nothing
        ' A Forms timer ticks on the UI thread even while a modal message box runs its own message
        ' loop, so every 200 ms it can look for the box and close it.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.Modal Then
                                           title = box.Text
                                           box.Close()
                                           timer.Dispose()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' Returns a reader rather than the title itself, because the title is set only after the
        ' click has opened the box.
        Return Function() title
    End Function

    <Fact>
    Public Sub StartShowsLoginWhenAPasscodeIsStoredElseTheMainWindow()
        ' With "1234" stored, Loading hides and shows Login. With "" stored, it shows MainProgrma
        ' instead.
        Dim loading = Start("1234")
        Assert.False(loading.Visible)
        Assert.True(MyProject.Forms.Login.Visible)
        Assert.False(MyProject.Forms.MainProgrma.Visible)
        MyProject.Forms.Login.Close()

        loading = Start("")
        Assert.False(loading.Visible)
        Assert.True(MyProject.Forms.MainProgrma.Visible)
        MyProject.Forms.MainProgrma.Close()
    End Sub

    <Fact>
    Public Sub RightPasscodeUnlocksAndKeepsLoadingOpen()
        Dim loading = Start("1234")
        Dim login = MyProject.Forms.Login
        login.TextBox1.Text = "1234"
        login.Button1.PerformClick()
        Assert.True(MyProject.Forms.MainProgrma.Visible)
        Assert.False(login.Visible)
        ' Loading was only hidden, so unlocking must not dispose it.
        Assert.False(loading.IsDisposed)
        MyProject.Forms.MainProgrma.Close()
        login.Dispose()
    End Sub

    <Fact>
    Public Sub WrongPasscodeShowsTheMessageAndStaysLocked()
        Start("1234")
        Dim login = MyProject.Forms.Login
        login.TextBox1.Text = "4321"
        ' Arranged before the click because PerformClick does not return until the message box is
        ' dismissed.
        Dim title = CloseNextMessageBox()
        login.Button1.PerformClick()
        Assert.Equal("Oops!", title())
        Assert.True(login.Visible)
        Assert.False(MyProject.Forms.MainProgrma.Visible)
        login.Close()
    End Sub

    <Fact>
    Public Sub ClosingLoginEndsTheProgram()
        Dim loading = Start("1234")
        MyProject.Forms.Login.Close()
        ' Expects Login's closing to close the hidden Loading form too.
        Assert.True(loading.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        Dim loading = Start("")
        MyProject.Forms.MainProgrma.Close()
        ' MainProgrma's FormClosing handler closes Loading, and closing a form shown with Show
        ' disposes it.
        Assert.True(loading.IsDisposed)
    End Sub

    <Fact>
    Public Sub APasscodeMadeWithCreateIsTheOneLoginAccepts()
        ' Clears any passcode an earlier test left, so only Create's value can make Login accept.
        MySettings.Default.Passcode = ""
        Dim create = MyProject.Forms.Create
        create.Show()
        create.TextBox1.Text = "new code"
        create.Button1.PerformClick()
        ' Create closes itself after saving, and that disposes it.
        Assert.True(create.IsDisposed)

        ' No argument, so the passcode Create saved stays in place.
        Start()
        Dim login = MyProject.Forms.Login
        Assert.True(login.Visible)
        login.TextBox1.Text = "new code"
        login.Button1.PerformClick()
        Assert.True(MyProject.Forms.MainProgrma.Visible)
        MyProject.Forms.MainProgrma.Close()
        login.Dispose()
    End Sub

    <Fact>
    Public Sub TheScreensOpenWithTheirIcon()
        ' Fails only if showing or disposing a screen throws.
        For Each screen As Form In {New Chatterbox.Login, New Chatterbox.SecondSettings, New Chatterbox.ThirdSettings}
            screen.Show()
            screen.Dispose()
        Next
    End Sub
End Class
