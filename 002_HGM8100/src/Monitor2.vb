''' <summary>
''' Fills three multi-line labels (mains, generator and engine) with "name：value" lines in a fixed
''' order, taken from DataName(1, k) and DispData(k). It only reads DispData, so it shows whatever
''' was last stored there. Load shows the values once, and later refreshes need ShowData to be
''' called again.
''' </summary>
Public Class Monitor2
    ''' <summary>
    ''' 实时数据：市电（母排）、发电、发动机三栏，名称取自 DataName，数值取自 SubDispData 填好的 DispData。
    ''' </summary>
    Public Sub ShowData()
        ' The heading is the first two characters of the mains ULL1 name.
        Label123.Text = Microsoft.VisualBasic.Left(DataName(1, DataNum.Mains_ULL1), 2)
        Label138.Text = DispLines(DataNum.Mains_ULL1, DataNum.Mains_ULL2, DataNum.Mains_ULL3, DataNum.Mains_ULN1, DataNum.Mains_ULN2, DataNum.Mains_ULN3, DataNum.Mains_Freq)
        Label2.Text = DispLines(DataNum.Gen_ULL1, DataNum.Gen_ULL2, DataNum.Gen_ULL3, DataNum.Gen_ULN1, DataNum.Gen_ULN2, DataNum.Gen_ULN3, _
                                DataNum.Gen_Freq, DataNum.Gen_I1, DataNum.Gen_I2, DataNum.Gen_I3, DataNum.Gen_PW1, DataNum.Gen_PW2, DataNum.Gen_PW3, _
                                DataNum.Gen_PW4, DataNum.Gen_PVA1, DataNum.Gen_PVA2, DataNum.Gen_PVA3, DataNum.Gen_PVA4, DataNum.Gen_Var)
        Label4.Text = DispLines(DataNum.Speed_Value, DataNum.Water_Temp, DataNum.Oil_Value, DataNum.Fuel_Value, DataNum.Battery_Volt, DataNum.Charge_Volt)
    End Sub

    Private Function DispLines(ByVal ParamArray k() As DataNum) As String
        DispLines = ""
        For Each i As DataNum In k
            DispLines &= DataName(1, i) & "：" & DispData(i) & vbCrLf
        Next
    End Function

    Private Sub Monitor2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowData()
    End Sub
End Class
