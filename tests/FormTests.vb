''' <summary>
''' Tests drive the My.Forms default instances: OpenInstructions shows Form2 and clicks its button,
''' returning the Form3 that appears. Dispose clears both default instances so each test starts with
''' newly created forms. SendToForm3 builds a window message and passes it to Form3's non-public
''' WndProc through reflection.
''' </summary>
Public Class FormTests
    Implements System.IDisposable

    ''' <summary>
    ''' WndProc is non-public, so it is looked up once by reflection and reused by every SendToForm3
    ''' call.
    ''' </summary>
    Private Shared ReadOnly WndProcMethod As System.Reflection.MethodInfo =
        GetType(WindowsApplication1.Form3).GetMethod("WndProc", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)

    Public Sub Dispose() Implements System.IDisposable.Dispose
        Forms.Form3 = Nothing
        Forms.Form2 = Nothing
    End Sub

    Private Shared Function OpenInstructions() As WindowsApplication1.Form3
        ' Form2 is shown first so the PerformClick below acts on a visible button.
        Forms.Form2.Show()
        Forms.Form2.Button1.PerformClick()
        Return Forms.Form3
    End Function

    Private Shared Sub SendToForm3(form3 As WindowsApplication1.Form3, hitTest As Integer)
        ' The hit-test code goes in WParam, and LParam is zero.
        Dim m = System.Windows.Forms.Message.Create(form3.Handle, &HA1, New System.IntPtr(hitTest), System.IntPtr.Zero)
        WndProcMethod.Invoke(form3, New Object() {m})
    End Sub

    <Fact>
    Public Sub StartMakesForm2TheMainForm()
        Dim app = Application
        ' OnCreateMainForm is non-public, so it is invoked by reflection to set the main form
        ' without running the application.
        GetType(WindowsApplication1.My.MyApplication).GetMethod("OnCreateMainForm", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Assert.IsType(Of WindowsApplication1.Form2)(app.ApplicationContext.MainForm)
    End Sub

    <Fact>
    Public Sub Form2ButtonHidesForm2AndShowsForm3()
        Dim form3 = OpenInstructions()
        Assert.False(Forms.Form2.Visible)
        Assert.True(form3.Visible)
    End Sub

    <Fact>
    Public Sub CloseButtonClosesForm3AndShowsForm2()
        Dim form3 = OpenInstructions()
        form3.Button3.PerformClick()
        Assert.True(form3.IsDisposed)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub CloseBoxClosesForm3AndOtherHitTestsLeaveItOpen()
        Dim form3 = OpenInstructions()
        ' Hit test 2 leaves Form3 open and Form2 hidden, while 20 closes Form3 and shows Form2
        ' again.
        SendToForm3(form3, 2)
        Assert.False(form3.IsDisposed)
        Assert.False(Forms.Form2.Visible)
        SendToForm3(form3, 20)
        Assert.True(form3.IsDisposed)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub PagingWalksNinePagesAndStopsAtBothEnds()
        ' Expected prefix of Label1's text for each of the nine pages, in order.
        Dim openings = New String() {"　　歡迎", "　　遊戲內", "【錦囊一", "【錦囊二", "【錦囊三", "人物一", "人物二", "人物三", "人物四"}
        Dim form3 = OpenInstructions()
        Assert.StartsWith(openings(0), form3.Label1.Text)
        Assert.NotNull(form3.PictureBox1.BackgroundImage)
        For page = 1 To 8
            ' Clearing Image first proves each click assigns a new image.
            form3.PictureBox1.Image = Nothing
            form3.Button2.PerformClick()
            Assert.StartsWith(openings(page), form3.Label1.Text)
            Assert.NotNull(form3.PictureBox1.Image)
        Next
        ' Next on the last page stays on page 8, and Previous on page 0 stays there.
        form3.Button2.PerformClick()
        Assert.StartsWith(openings(8), form3.Label1.Text)
        For page = 7 To 0 Step -1
            form3.Button1.PerformClick()
            Assert.StartsWith(openings(page), form3.Label1.Text)
        Next
        form3.Button1.PerformClick()
        Assert.StartsWith(openings(0), form3.Label1.Text)
    End Sub
End Class
