Partial Module Common
    ''' <summary>
    ''' 各显示量（DataNum）在 RealTimeData 中的位置。32 位量（功率）低字在前，高字在后。
    ''' </summary>
    Private ReadOnly DispIndex() As Integer = {0, 1, 2, 27, 28, 29, 3, 4, 5, 30, 31, 32, 47, 48, 49, 9, 36, _
                                               55, 57, 59, 61, 71, 73, 75, 77, 69, 85, 86, 83, 84, 87, 88}
    ''' <summary>
    ''' 显示量 k 的当前值与单位。温度按 Temp_Unit（℃/°F），压力按 Oil_Unit（kPa/Bar/Psi）。
    ''' </summary>
    Public Function DispValue(ByVal k As DataNum) As String
        ' v is the quantity's own word, or the low word of a 32-bit power. For example, k = 3
        ' reads RealTimeData(27).
        Dim v As UShort = RealTimeData(DispIndex(k))
        Select Case k
            ' The Case ranges depend on the DataNum order. Voltages are whole volts with no
            ' scaling.
            Case DataNum.Mains_ULL1 To DataNum.Gen_ULN3
                Return v & "V"
            Case DataNum.Gen_I1 To DataNum.Gen_I3
                ' Current is in tenths of an ampere: 123 gives "12.3A".
                Return Format(v / 10, "0.0") & "A"
            Case DataNum.Mains_Freq, DataNum.Gen_Freq
                ' HGM8150 and HGM8130 send hundredths (5000 gives "50.00Hz"); other models send
                ' tenths (500 gives "50.0Hz").
                If Connect_ConType = ConType.HGM8150 Or Connect_ConType = ConType.HGM8130 Then Return Format(v / 100, "0.00") & "Hz"
                Return Format(v / 10, "0.0") & "Hz"
            Case DataNum.Gen_PW1 To DataNum.Gen_Var
                ' The high word sits one place after the low word. High 1 and low 4 give 65540,
                ' shown as "6554.0kW".
                Dim p As Integer = (CInt(RealTimeData(DispIndex(k) + 1)) << 16) + v
                ' The sub-ranges PW1–PW4, PVA1–PVA4 and the rest choose kW, kVA and kvar.
                If k <= DataNum.Gen_PW4 Then Return Format(p / 10, "0.0") & "kW"
                If k <= DataNum.Gen_PVA4 Then Return Format(p / 10, "0.0") & "kVA"
                Return Format(p / 10, "0.0") & "kvar"
            Case DataNum.Fuel_Value
                Return v & "%"
            Case DataNum.Speed_Value
                Return v & "r/min"
            Case DataNum.Water_Temp
                ' Fahrenheit is computed from the Cint16 result: 100 gives 212.
                If Val(Temp_Unit) = 1 Then Return Format(32 + Cint16(v) * 1.8, "0") & Unit_Temp(1)
                Return Cint16(v) & Unit_Temp(0)
            Case DataNum.Oil_Value
                ' Bar: 250 gives "2.50". Psi: 100 gives "14.5". Any other Oil_Unit shows the raw
                ' word with Unit_Oil(0).
                Select Case Val(Oil_Unit)
                    Case 1
                        Return Format(v / 100, "0.00") & Unit_Oil(1)
                    Case 2
                        Return Format(v * 0.145, "0.0") & Unit_Oil(2)
                End Select
                Return v & Unit_Oil(0)
            ' Every remaining quantity is shown in tenths of a volt: 245 gives "24.5V".
            Case Else
                Return Format(v / 10, "0.0") & "V"
        End Select
    End Function
End Module
