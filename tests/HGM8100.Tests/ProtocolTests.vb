Public Class ProtocolTests

    <Fact>
    Public Sub PollFillsRealTimeDataFromTheController()
        Using ctl As New StandInController("HGM8150")
            Connect(ctl)
            Assert.False(ComData_Err)
            Assert.Equal(8150, CInt(RealTimeData(169)))
        End Using
    End Sub
End Class
