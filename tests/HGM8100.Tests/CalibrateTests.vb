' 公司校准页（TabPage19）：写回一个校准字，以及断线时拒绝
Public Class CalibrateTests

    ''' <summary>
    ''' The page is shown in a form so the grid has a handle and CurrentCell can be set.
    ''' </summary>
    Private Shared Function Hosted(ByVal page As Calibrate) As Form
        Dim f As New Form
        f.Controls.Add(page)
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub WriteChangesTheControllersWordAndThePollShowsIt()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Obj_Calibrate = New Calibrate
            Using f As Form = Hosted(Obj_Calibrate)
                ' Row 4 maps to JZSJData(5) and to address CompanyJZAddr + 5.
                Obj_Calibrate.DataGridView1.CurrentCell = Obj_Calibrate.DataGridView1.Rows(4).Cells(0) '9005
                Obj_Calibrate.NumericUpDown1.Value = 1234
                Obj_Calibrate.Button1.PerformClick()
                Assert.True(ComCmd.WJZData)
                ' Write permission is granted before RunStep(4) performs the queued write.
                OperatePower = 1
                EventLogTests.RunStep(4)
                Dim main As Frm_Main = Global.HGM8100.My.MyProject.Forms.Frm_Main
                main.TabControl2.SelectedTab = main.TabPage19
                Timer_Num = 7
                WorkNum = 2
                ' With the calibrate tab selected, the poll reads the words back. Finding 1234 in
                ' JZSJData(5) shows that the controller stored it.
                HGM_Main()
                Assert.Equal(1234, CInt(JZSJData(5)))
            End Using
            Obj_Calibrate = Nothing
        End Using
    End Sub

    <Fact>
    Public Sub WriteIsRefusedWhileTheLinkIsDown()
        Dim page As New Calibrate
        Using f As Form = Hosted(page)
            ComCmd.WJZData = False
            ComData_Err = True
            ' ClosingDialogs dismisses the refusal message. WJZData staying False shows that
            ' nothing was queued.
            EventLogTests.ClosingDialogs(AddressOf page.Button1.PerformClick)
            Assert.False(ComCmd.WJZData)
        End Using
    End Sub
End Class
