' Rebuilds the AwdMap byte array from the AWD table editor. It reads the grid cells in T_Main, the
' check boxes, the numeric fields and the map name, and writes them as bytes. A single cursor,
' Index, walks T_Main through the main, LFB, BRK, SAH, SAL, SAF and SAR tables in that fixed
' order, so each block's cell count decides where the next block starts. CounterMap is the write
' position in AwdMap and is moved to each block's offset. While it packs each header row or
' column, the method flags in T_Main_CheckHeader every header value that is lower than an earlier
' one.
Imports System.IO.Ports
Imports System.Text
Imports System.Security.Cryptography
Imports ECU_Control_Tool.FileSaveLoad
Imports ECU_Control_Tool.FUN
Imports ECU_Control_Tool.DEF_CRC
Imports ECU_Control_Tool.ComFunctions
Imports ECU_Control_Tool.PF_kwp
Imports ECU_Control_Tool.PF_saej1939


Partial Public Class FRM_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AwdMap is zeroed first, so any byte this routine does not write ends up as 0, not as a
    ''' leftover value. A cell that is not a number makes Integer.Parse or the implicit
    ''' String-to-Short conversion throw, which leaves AwdMap cleared and only partly refilled.
    ''' </summary>
    Public Sub AWD_SaveTables()
        ' While ChangeTablesFlag is set, nothing is cleared or written, and AwdMap and the header
        ' flags keep their previous contents.
        If ChangeTablesFlag Then Exit Sub
        Dim ValueByte() As Byte
        Dim ValueCalcTemp As Double
        Dim ValueCalcMile As Short    'это чтобы не перетиралось то что уже пересчитано
        Dim Operation As String = "Write"
        Dim Counter2 As Integer = 1
        Dim Counter3 As Integer = 0
        Dim Index As Integer
        Dim CounterMap As Integer
        Dim ValueStr As String
        Dim ValueInt1 As Short
        Dim ValueInt2 As Short
        Dim ValueInt3 As Short

        For i = 0 To AwdMap.Length - 1
            AwdMap(i) = 0
        Next
        'сбросим подсветку
        For i = 0 To T_MainCnt
            T_Main_CheckHeader(i) = False
        Next


        ' The first group of enable flags goes into byte 1 of AwdMap, one bit per check box from
        ' bit_0 to bit_7.
        CounterMap = 1
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_0", CBX_Awd_Tbc1_Maps_Lfb_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_1", CBX_Awd_Tbc1_Maps_Brake_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_2", CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_3", CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_4", CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_5", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_6", CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_7", CBX_Awd_Tbc1_Maps_StartProgram_Active)


        'main x2
        Index = OffsetIndex_main + 2
        CounterMap = OffMap_main

        ' ValueInt3 holds the highest header value seen so far, starting with the first one.
        ValueInt3 = Integer.Parse(T_Main(Index).text)

        For Counter2 = 1 To CountCol_main - 1

            ValueInt1 = Integer.Parse(T_Main(Index).text)

            ' Each header is compared with the running maximum, except the last one, which has
            ' nothing after it. For example, with headers 10, 20, 15, 30, the 15 is flagged
            ' because 20 was already seen, and 30 becomes the new maximum. A flagged value is
            ' still written unchanged.
            If Counter2 < (CountCol_main - 1) Then
                ValueInt2 = Integer.Parse(T_Main(Index + 1).text)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If

            ' Header values are stored as two-byte Shorts in the machine's byte order. With the
            ' miles view on, the shown value is scaled by MileConvert and rounded with
            ' Math.Round's default round-half-to-even. So with a factor of 2, a shown 40 is stored
            ' as 80.
            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                ValueByte = BitConverter.GetBytes(ValueInt1)
            Else
                ValueCalcMile = Math.Round(ValueInt1 * MileConvert)
                ValueByte = BitConverter.GetBytes(ValueCalcMile)
            End If

            AwdMap(CounterMap) = ValueByte(0)
            AwdMap(CounterMap + 1) = ValueByte(1)
            CounterMap += 2
            Index += 1

        Next


        ' Only CountCol_main - 1 header cells are written, and this step passes over one more grid
        ' cell without storing it.
        Index += 1


        ValueInt3 = Integer.Parse(T_Main(Index).text)

        'main без x2 но 0..255 зазавть в 1 байт?
        For Counter2 = 1 To CountRow_main

            ValueInt1 = Integer.Parse(T_Main(Index).text)

            If Counter2 < CountRow_main Then
                ' Grid rows are CountCol_main + 1 cells apart: one row-header cell, then
                ' CountCol_main data cells. That is why the next row header is at that distance
                ' from this one.
                ValueInt2 = Integer.Parse(T_Main(Index + CountCol_main + 1).text)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + CountCol_main + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If

            ' The row header is stored in one byte, so it has to fit in 0..255.
            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1

            For Counter3 = 0 To (CountCol_main - 1)
                ValueInt1 = T_Main(Index).text

                ' Negative cells are stored as their magnitude plus 128. For example, -5 becomes
                ' 133 and 5 stays 5. Any result outside 0..255 cannot be held by the byte.
                If ValueInt1 < 0 Then
                    ValueInt1 = ValueInt1 * -1 + 128
                End If

                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next

        Next

        Index += 1

        'LFB x2
        CounterMap = OffMap_LFB

        ' The LFB header row is handled like the main one: a running-maximum check, then two bytes
        ' per value with the same miles scaling.
        ValueInt3 = Integer.Parse(T_Main(Index).text)

        For Counter2 = 1 To CountCol_LFB - 1

            ValueInt1 = Integer.Parse(T_Main(Index).text)

            If Counter2 < (CountCol_LFB - 1) Then
                ValueInt2 = Integer.Parse(T_Main(Index + 1).text)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If

            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                ValueByte = BitConverter.GetBytes(ValueInt1)
            Else
                ValueCalcMile = Math.Round(ValueInt1 * MileConvert)
                ValueByte = BitConverter.GetBytes(ValueCalcMile)
            End If
            AwdMap(CounterMap) = ValueByte(0)
            AwdMap(CounterMap + 1) = ValueByte(1)

            CounterMap += 2
            Index += 1

        Next

        Index += 1
        '0..255 зазавть в 1 байт?
        For Counter2 = 1 To CountRow_LFB
            ' LFB row headers are neither checked nor written. Both cursors just step over them,
            ' so that byte of AwdMap stays 0 from the clear at the top.
            CounterMap += 1
            Index += 1
            For Counter3 = 0 To (CountCol_LFB - 1)
                ValueInt1 = T_Main(Index).text

                If ValueInt1 < 0 Then
                    ValueInt1 = ValueInt1 * -1 + 128
                End If

                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next

        Next

        ' CounterMap is not reset before BRK, so the BRK block follows directly after the last LFB
        ' byte in AwdMap.
        Index += 1

        'BRK x2
        ValueInt3 = Integer.Parse(T_Main(Index).text)
        For Counter2 = 1 To CountCol_BRK - 1

            ValueInt1 = Integer.Parse(T_Main(Index).text)

            If Counter2 < (CountCol_BRK - 1) Then
                ValueInt2 = Integer.Parse(T_Main(Index + 1).text)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If

            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                ValueByte = BitConverter.GetBytes(ValueInt1)
            Else
                ValueCalcMile = Math.Round(ValueInt1 * MileConvert)
                ValueByte = BitConverter.GetBytes(ValueCalcMile)
            End If

            AwdMap(CounterMap) = ValueByte(0)
            AwdMap(CounterMap + 1) = ValueByte(1)
            CounterMap += 2
            Index += 1

        Next

        Index += 1


        ValueInt3 = Integer.Parse(T_Main(Index).text)

        'main без x2 но 0..255 зазавть в 1 байт?
        For Counter2 = 1 To CountRow_BRK

            ' The BRK row header goes through the same ordering check as the main table and is
            ' stored as one unsigned byte.
            ValueInt1 = T_Main(Index).text

            If Counter2 < CountRow_BRK Then
                ValueInt2 = Integer.Parse(T_Main(Index + CountCol_BRK + 1).text)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + CountCol_BRK + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If

            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1

            For Counter3 = 0 To CountCol_BRK - 1
                ValueInt1 = T_Main(Index).text

                If ValueInt1 < 0 Then
                    ValueInt1 = ValueInt1 * -1 + 128
                End If

                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next

        Next

        'SAH normal
        CounterMap = OffMap_SAH_Normal
        ' No skipped cell comes before SAH. Each SAH header text has its first character dropped
        ' before conversion, so a text like "x40" is read as 40. Each of the CountCol_SAH headers
        ' takes one byte.
        ValueStr = T_Main(Index).text
        ValueInt3 = ValueStr.Substring(1, ValueStr.Length - 1)
        For Counter2 = 1 To CountCol_SAH
            ValueStr = T_Main(Index).text
            ValueInt1 = ValueStr.Substring(1, ValueStr.Length - 1)
            If Counter2 < CountCol_SAH Then
                ValueStr = T_Main(Index + 1).text
                ValueInt2 = ValueStr.Substring(1, ValueStr.Length - 1)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If
            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1
        Next
        For Counter2 = 1 To CountRow_SAH
            ' The first data row goes at OffMap_SAH_Normal. From the second row on, writing
            ' continues from OffMap_SAH_Contra, and later rows follow one after another from
            ' there.
            If Counter2 = 2 Then
                CounterMap = OffMap_SAH_Contra
            End If
            For Counter3 = 0 To CountCol_SAH - 1
                ' With multiplier_SAH set, the cell is read as a Double in the current culture,
                ' multiplied by 100 and stored as one byte, so 1.25 becomes 125. Negative cells
                ' get no +128 encoding on this path.
                If multiplier_SAH Then
                    ValueCalcTemp = T_Main(Index).text
                    ValueInt1 = ValueCalcTemp * 100
                Else
                    ValueInt1 = T_Main(Index).text
                    If ValueInt1 < 0 Then
                        ValueInt1 = ValueInt1 * -1 + 128
                    End If
                End If
                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next
        Next

        'SAL normal
        CounterMap = OffMap_SAL_Normal
        ' SAL repeats the SAH layout with its own offsets, its own multiplier switch and its own
        ' jump to OffMap_SAL_Contra for the rows after the first.
        ValueStr = T_Main(Index).text
        ValueInt3 = ValueStr.Substring(1, ValueStr.Length - 1)
        For Counter2 = 1 To CountCol_SAL
            ValueStr = T_Main(Index).text
            ValueInt1 = ValueStr.Substring(1, ValueStr.Length - 1)
            If Counter2 < CountCol_SAL Then
                ValueStr = T_Main(Index + 1).text
                ValueInt2 = ValueStr.Substring(1, ValueStr.Length - 1)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If
            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1
        Next
        For Counter2 = 1 To CountRow_SAL
            If Counter2 = 2 Then
                CounterMap = OffMap_SAL_Contra
            End If
            For Counter3 = 0 To CountCol_SAL - 1
                If multiplier_SAL Then
                    ValueCalcTemp = T_Main(Index).text
                    ValueInt1 = ValueCalcTemp * 100
                Else
                    ValueInt1 = T_Main(Index).text
                    If ValueInt1 < 0 Then
                        ValueInt1 = ValueInt1 * -1 + 128
                    End If
                End If
                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next
        Next

        'SAF normal
        CounterMap = OffMap_SAF
        ' SAF has no second offset, so all its rows follow one another from OffMap_SAF.
        ValueStr = T_Main(Index).text
        ValueInt3 = ValueStr.Substring(1, ValueStr.Length - 1)
        For Counter2 = 1 To CountCol_SAF
            ValueStr = T_Main(Index).text
            ValueInt1 = ValueStr.Substring(1, ValueStr.Length - 1)
            If Counter2 < CountCol_SAF Then
                ValueStr = T_Main(Index + 1).text
                ValueInt2 = ValueStr.Substring(1, ValueStr.Length - 1)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If
            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1
        Next
        For Counter2 = 1 To CountRow_SAF
            For Counter3 = 0 To CountCol_SAF - 1
                If multiplier_SAF Then
                    ValueCalcTemp = T_Main(Index).text
                    ValueInt1 = ValueCalcTemp * 100
                Else
                    ValueInt1 = T_Main(Index).text
                    If ValueInt1 < 0 Then
                        ValueInt1 = ValueInt1 * -1 + 128
                    End If
                End If
                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next
        Next

        'SAR normal
        CounterMap = OffMap_SAR
        ' SAR works the same way as SAF: prefixed headers, one byte per value, and contiguous rows
        ' from OffMap_SAR.
        ValueStr = T_Main(Index).text
        ValueInt3 = ValueStr.Substring(1, ValueStr.Length - 1)
        For Counter2 = 1 To CountCol_SAR
            ValueStr = T_Main(Index).text
            ValueInt1 = ValueStr.Substring(1, ValueStr.Length - 1)
            If Counter2 < CountCol_SAR Then
                ValueStr = T_Main(Index + 1).text
                ValueInt2 = ValueStr.Substring(1, ValueStr.Length - 1)
                If ValueInt3 > ValueInt2 Then
                    T_Main_CheckHeader(Index + 1) = True
                Else
                    ValueInt3 = ValueInt2
                End If
            End If
            AwdMap(CounterMap) = ValueInt1
            CounterMap += 1
            Index += 1
        Next
        For Counter2 = 1 To CountRow_SAR
            For Counter3 = 0 To CountCol_SAR - 1
                If multiplier_SAR Then
                    ValueCalcTemp = T_Main(Index).text
                    ValueInt1 = ValueCalcTemp * 100
                Else
                    ValueInt1 = T_Main(Index).text
                    If ValueInt1 < 0 Then
                        ValueInt1 = ValueInt1 * -1 + 128
                    End If
                End If
                AwdMap(CounterMap) = ValueInt1
                CounterMap += 1
                Index += 1
            Next
        Next


        'имя карты
        ValueStr = TXB_Awd_Tbc1_Maps_MapUsName.Text
        CounterMap = OffArr_MUN
        ' Mid counts characters from 1, so CounterMap is moved back by one. That way character 1
        ' lands exactly at OffArr_MUN.
        CounterMap -= 1
        For Counter2 = 1 To ValueStr.Length
            ' Each character's Asc code is stored as one byte. Bytes after the end of the name
            ' stay 0 from the clear at the top.
            AwdMap(CounterMap + Counter2) = CStr(Asc(Mid((ValueStr), Counter2, 1)))
        Next


        'offset tables
        CounterMap = OffArr_NUD
        ' The scalar settings are written from OffArr_NUD onward, in exactly the order of these
        ' calls.
        ObjectProcess(Operation, AwdMap, CounterMap, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_Lfb_Tps)
        ObjectProcess(Operation, AwdMap, CounterMap, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_BrakeSens)
        ObjectProcess(Operation, AwdMap, CounterMap, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps)
        ' In the miles view, the speed is first scaled and rounded into a Double and passed as
        ' "16bitValue" in place of the control. That way the stored value is the converted one,
        ' not the number shown.
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = True Then
            ValueCalcTemp = Math.Round(Convert.ToDouble(NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Value) * MileConvert, 0)
            ObjectProcess(Operation, AwdMap, CounterMap, "16bitValue", "DecPlaces_0", ValueCalcTemp)
        Else
            ObjectProcess(Operation, AwdMap, CounterMap, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed)
        End If
        ObjectProcess(Operation, AwdMap, CounterMap, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps)
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = True Then
            ValueCalcTemp = Math.Round(Convert.ToDouble(NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Value) * MileConvert, 0)
            ObjectProcess(Operation, AwdMap, CounterMap, "16bitValue", "DecPlaces_0", ValueCalcTemp)
        Else
            ObjectProcess(Operation, AwdMap, CounterMap, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed)
        End If

        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = True Then
            ValueCalcTemp = Math.Round(Convert.ToDouble(NUD_Awd_Tbc1_Maps_StartProgram_Speed.Value) * MileConvert, 0)
            ObjectProcess(Operation, AwdMap, CounterMap, "16bitValue", "DecPlaces_0", ValueCalcTemp)
        Else
            ObjectProcess(Operation, AwdMap, CounterMap, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_StartProgram_Speed)
        End If

        ObjectProcess(Operation, AwdMap, CounterMap, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_StartProgram_Lock)
        ' MapPin and SerialNumSelect are each written as 24-bit values after the speed and lock
        ' fields.
        ObjectProcess(Operation, AwdMap, CounterMap, "24bitValue", "DecPlaces_0", MapPin)
        ObjectProcess(Operation, AwdMap, CounterMap, "24bitValue", "DecPlaces_0", SerialNumSelect)

        'GrB_Awd_Tbc1_Map_Parameters State
        CounterMap = 482
        ' The second flag byte sits at the fixed position 482. Bits 0 to 6 are taken from check
        ' boxes, and bit 7 stays 0 from the clear.
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_0", CBX_Awd_Tbc1_Maps_Brake_SlipRearComp)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_1", CBX_Awd_Tbc1_Maps_Lfb_TableAsComp)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_2", CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_3", CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_4", CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_5", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_6", CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp)

        ' The third flag byte, at the fixed position 503, uses only bits 0 to 2. Its other bits
        ' stay 0.
        CounterMap = 503
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_0", CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_1", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier)
        ObjectProcess(Operation, AwdMap, CounterMap, "State", "bit_2", CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode)

    End Sub

End Class
