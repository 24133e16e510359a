<TestFixture>
Public Class ScratchTests
    <Test>
    Public Sub Shot()
        Dim shell As MainContainer = My.MyProject.Forms.MainContainer
        shell.Show()
        Dim v As New NutrientValues()
        v.Value1 = 20.5D : v.Value2 = 4D : v.Value3 = 12D : v.Value4 = 0.5D : v.Value5 = 250D
        v.Value6 = 30.75D : v.Value7 = 6D : v.Value8 = 18D : v.Value9 = 0.75D : v.Value10 = 375D
        v.Value11 = RGB(239, 43, 45) : v.Value12 = RGB(239, 178, 45) : v.Value13 = RGB(239, 178, 45) : v.Value14 = RGB(127, 186, 0) : v.Value15 = RGB(255, 255, 255)
        v.Value16 = RGB(239, 43, 45) : v.Value17 = RGB(239, 178, 45) : v.Value18 = RGB(239, 178, 45) : v.Value19 = RGB(127, 186, 0) : v.Value20 = RGB(255, 255, 255)
        v.Value26 = 44 : v.Value27 = 30 : v.Value28 = 20 : v.Value29 = 12.5D : v.Value30 = 19
        AppConstants._productInfo = v
        Dim c As New ChildForm()
        c.Text = "Report Limits Cake"
        c.iey("sVRVKL", "")
        c.MdiParent = shell
        c.Show()
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
        If False Then c.TrafficLightButton.PerformClick()
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
        Dim b As New Bitmap(shell.Width, shell.Height)
        Using gr = Graphics.FromImage(b)
            gr.CopyFromScreen(shell.Location, Point.Empty, shell.Size)
        End Using
        b.Save("/tmp/i6/shell.png")
        shell.Close()
    End Sub
End Class
