' 历史记录（第4页）：读出（未满与写满回绕）、清除，对着替身控制器

Public Class EventLogTests

    ' 替身控制器在停机/开机键上记一条事件；记之前把它的年份设成 n Mod 100，好分辨各条记录
    Private Shared Sub Events(ByVal first As Integer, ByVal last As Integer)
        For n As Integer = first To last
            ' Function 6 stamps register 225 just before each key press, so event 101 gets year 01
            ' just like event 1, and only its place in the grid tells the two apart.
            Assert.True(ReadWriteData(ModAddr, 6, 225, n Mod 100, 0))
            ' Function 5 with &HFF00 switches the coil on, and the coil number follows the parity
            ' of n; AssertRows later checks the event text against that same parity.
            Assert.True(ReadWriteData(ModAddr, 5, If(n Mod 2 = 1, 1, 0), &HFF00, 0)) '单数停机，双数开机
        Next
    End Sub

    ' 运行 work；途中弹出的提示框由窗体定时器关掉
    Friend Shared Sub ClosingDialogs(ByVal work As Action)
        ' Tick runs on the UI thread, so it only fires while a modal dialog inside work pumps
        ' messages; OpenForms is copied into an ArrayList first because closing a form changes
        ' that collection.
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In New ArrayList(Application.OpenForms)
                                     If f.Modal Then f.Close()
                                 Next
                             End Sub
        tmr.Start()
        work()
        ' Disposing stops the timer as soon as work returns, so dialogs the test opens later are
        ' left alone.
        tmr.Dispose()
    End Sub

    ' 走MainWork的第N+1步（WorkNum = N），和按钮的做法一样
    Friend Shared Sub RunStep(ByVal workNumBefore As Integer)
        WorkNum = workNumBefore
        ClosingDialogs(AddressOf HGM_Main)
    End Sub

    Private Shared Function Grid() As DataGridView
        Return Global.HGM8100.My.MyProject.Forms.Frm_Main.DataGridView1
    End Function

    ''' <summary>
    ''' Row r must hold event newest - r: for AssertRows(101, 99), row 0 is event 101 (odd, a stop,
    ''' date starting 2001-) and row 98 is event 3.
    ''' </summary>
    Private Shared Sub AssertRows(ByVal newest As Integer, ByVal count As Integer)
        Assert.Equal(count, Grid.Rows.Count)
        For r As Integer = 0 To count - 1
            Dim n As Integer = newest - r
            Assert.Equal(r + 1, CInt(Grid.Rows(r).Cells(0).Value))
            Assert.Equal(If(n Mod 2 = 1, "手动停机", "手动开机"), Grid.Rows(r).Cells(2).Value)
            Assert.StartsWith("20" & Format(n Mod 100, "00") & "-", CStr(Grid.Rows(r).Cells(3).Value))
        Next
    End Sub

    <Fact>
    Public Sub ReadShowsAShortLogNewestFirst()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Events(1, 3)
            ComCmd.ReadEventLog = True
            RunStep(7)
            AssertRows(3, 3)
            Assert.Equal(Info(ParaSet.info_Text.开停机事件), Grid.Rows(0).Cells(1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ReadShowsAWrappedLogNewestFirst()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Events(1, 101) '写满99条后回绕，指针停在2
            ComCmd.ReadEventLog = True
            RunStep(7)
            AssertRows(101, 99)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheLogOnBothSides()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Events(1, 2)
            ComCmd.ReadEventLog = True
            RunStep(7)
            Assert.Equal(2, Grid.Rows.Count)
            OperatePower = 1
            ComCmd.ClrEventLog = True
            RunStep(8)
            Assert.Equal(0, Grid.Rows.Count)
            ' Two words are read from 10000 with function 3 directly; a first word of 0 shows that
            ' the clear reached the controller and not just the grid.
            Assert.True(ReadWriteData(ModAddr, 3, 10000, 2, 0))
            Assert.Equal(0, CInt(InData(0)))
        End Using
    End Sub
End Class
