' Fills the AWD map editor on FRM_main from the byte array AwdMap. Option bits go to check boxes,
' the lookup tables go cell by cell into the T_Main control array, a name string goes to a text
' box, and scalar fields go to NumericUpDown controls. One running byte index i walks AwdMap while
' cellIndex walks T_Main, and each section restarts both from its own OffMap_/OffArr_ and
' OffsetIndex_ fields. Bit and scalar reads go through ObjectProcess with the mode "Read". The mph
' check box changes the speed labels and divides stored speeds by MileConvert for display.
Option Strict Off
Option Explicit On

Imports System.Drawing.Font
Imports System.Drawing
Imports System.Windows.Forms



Partial Public Class FRM_main
    Inherits Form

#Region "AWD"

#Region "Load Data - Tables"
    ''' <summary>
    ''' ChangeTablesFlag is set True before any control is touched and cleared only as the last
    ''' step, so it spans the whole time controls are being filled from AwdMap.
    ''' </summary>
    Sub AWD_LoadTables()

        ' Holds one table byte before the signed display rule below is applied to it.
        Dim value As Integer

        ' Every ObjectProcess call in this method gets this same mode string.
        Dim funct As String = "Read"
        ' Receives raw 16-bit speeds in mph mode so they can be divided by MileConvert before
        ' reaching a NumericUpDown.
        Dim  speed16 As Double

        ChangeTablesFlag = True

        'Speed UoM
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then

            ' Only label text changes here; stored values are converted per cell and per field
            ' further down.
            LBL_Awd_Tbc1_Maps_Main_Speed.Text = ("Speed [km/h]")
            LBL_Awd_Tbc1_Maps_Lfb_Speed.Text = ("Speed [km/h]")
            LBL_Awd_Tbc1_Maps_Brake_Speed.Text = ("Speed [km/h]")
            LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Text = ("If Speed > [km/h]")
            LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Text = ("If Speed < [km/h]")
            LBL_Awd_Tbc1_Maps_StartProgram_Speed.Text = ("Speed < [km/h]")
        Else
            LBL_Awd_Tbc1_Maps_Main_Speed.Text = ("Speed [mph]")
            LBL_Awd_Tbc1_Maps_Lfb_Speed.Text = ("Speed [mph]")
            LBL_Awd_Tbc1_Maps_Brake_Speed.Text = ("Speed [mph]")
            LBL_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Text = ("If Speed > [mph]")
            LBL_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Text = ("If Speed < [mph]")
            LBL_Awd_Tbc1_Maps_StartProgram_Speed.Text = ("Speed < [mph]")
        End If


        Dim i As Integer
        ' Each table section has its own loop counter, while cellIndex tracks the next T_Main cell
        ' through a whole section.
        Dim j, k, l, m, n, o, p, q, r, s, t, u, v, w, x, y, z, cellIndex, aa, ab, ac As Integer
        i = 1


        ' The eight state bits at byte offset 1 set the section enable boxes, one box per bit; the
        ' bit_6 box is set again later from MapPin.
        ObjectProcess(funct, AwdMap, i, "State", "bit_0", CBX_Awd_Tbc1_Maps_Lfb_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_1", CBX_Awd_Tbc1_Maps_Brake_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_2", CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_3", CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_4", CBX_Awd_Tbc1_Maps_SlipAxle_Front_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_5", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_Active)
        ObjectProcess(funct, AwdMap, i, "State", "bit_6", CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock)
        ObjectProcess(funct, AwdMap, i, "State", "bit_7", CBX_Awd_Tbc1_Maps_StartProgram_Active)

        ' Main table header row: a blank corner cell, CountCol_main - 1 two-byte axis values, then
        ' a ">" cell, so it spans CountCol_main + 1 cells.
        i = OffMap_main
        cellIndex = OffsetIndex_main + 1
        T_Main(cellIndex).text = " "
        cellIndex = cellIndex + 1
        For j = 1 To CountCol_main - 1

            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                ' BitConverter reads the two bytes at i in the machine's byte order; in mph mode
                ' Math.Round rounds halves to even, so a quotient of 62.5 shows as 62.
                T_Main(cellIndex).text = System.BitConverter.ToUInt16(AwdMap, i)
            Else
                T_Main(cellIndex).text = Math.Round(System.BitConverter.ToUInt16(AwdMap, i) / MileConvert)
            End If

            i = i + 2
            cellIndex = cellIndex + 1
        Next j
        T_Main(cellIndex).text = ">"
        cellIndex = cellIndex + 1
        ' Each data row has CountCol_main + 1 one-byte cells, the same width as the header row,
        ' which keeps cellIndex aligned with the grid.
        For k = 1 To CountRow_main
            For l = 0 To CountCol_main

                value = AwdMap(i)
                ' Bytes above 128 are shown negative by dropping the top bit: 129 becomes -1 and
                ' 255 becomes -127, while 128 itself stays 128.
                If value > 128 Then value = (value - 128) * -1
                T_Main(cellIndex).text = value
                i = i + 1 : cellIndex = cellIndex + 1
            Next l
        Next k

        ' The LFB table header is built the same way as the main table header.
        i = OffMap_LFB
        cellIndex = OffsetIndex_LFB + 1
        T_Main(cellIndex).text = " "
        cellIndex = cellIndex + 1
        For m = 1 To CountCol_LFB - 1

            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                T_Main(cellIndex).text = System.BitConverter.ToUInt16(AwdMap, i)
            Else
                T_Main(cellIndex).text = Math.Round(System.BitConverter.ToUInt16(AwdMap, i) / MileConvert)
            End If

            i = i + 2
            cellIndex = cellIndex + 1
        Next m

        T_Main(cellIndex).text = ">"
        cellIndex = cellIndex + 1
        ' Unlike the main and brake tables, a blank cell is written and one AwdMap byte is skipped
        ' after the header, and each row then holds only CountCol_LFB cells.
        T_Main(cellIndex).text = " "
        cellIndex = cellIndex + 1
        i = i + 1
        For n = 1 To CountRow_LFB
            For o = 1 To CountCol_LFB
                value = AwdMap(i)
                If value > 128 Then value = (value - 128) * -1
                T_Main(cellIndex).text = value
                i = i + 1 : cellIndex = cellIndex + 1
            Next o
        Next n

        ' The brake table uses the main table layout: a two-byte column axis, then CountCol_BRK +
        ' 1 signed bytes per row.
        i = OffMap_BRK
        cellIndex = OffsetIndex_BRK + 1
        T_Main(cellIndex).text = " "
        cellIndex = cellIndex + 1
        For p = 1 To CountCol_BRK - 1


            If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked = False Then
                T_Main(cellIndex).text = System.BitConverter.ToUInt16(AwdMap, i)
            Else
                T_Main(cellIndex).text = Math.Round(System.BitConverter.ToUInt16(AwdMap, i) / MileConvert)
            End If

            i = i + 2
            cellIndex = cellIndex + 1
        Next p

        T_Main(cellIndex).text = ">"
        cellIndex = cellIndex + 1


        For q = 1 To CountRow_BRK
            For r = 0 To CountCol_BRK
                value = AwdMap(i)
                If value > 128 Then value = (value - 128) * -1
                T_Main(cellIndex).text = value
                i = i + 1 : cellIndex = cellIndex + 1
            Next r
        Next q


        ' For the high-speed steering table, the axis row is CountCol_SAH raw bytes shown unsigned
        ' with a ">" prefix, and the data comes from two separate regions.
        i = OffMap_SAH_Normal
        cellIndex = OffsetIndex_SAH + 1

        For s = 1 To CountCol_SAH
            T_Main(cellIndex).text = ">" & AwdMap(i)
            i = i + 1 : cellIndex = cellIndex + 1
        Next s
        For t = 1 To CountRow_SAH
            ' Row 1 follows the axis bytes at OffMap_SAH_Normal; from row 2 on, reading jumps to
            ' OffMap_SAH_Contra and continues sequentially from there.
            If t = 2 Then
                i = OffMap_SAH_Contra
            End If
            For u = 1 To CountCol_SAH
                value = AwdMap(i)
                ' multiplier_SAH is refreshed from the option bits only near the end of this
                ' method, so this check uses the value it held before the call; when set, a byte
                ' of 150 shows as "1.50".
                If multiplier_SAH Then
                    T_Main(cellIndex).text = (value / 100).ToString("F2")
                Else
                    If value > 128 Then value = (value - 128) * -1
                    T_Main(cellIndex).text = value
                End If

                i = i + 1 : cellIndex = cellIndex + 1
            Next u
        Next t


        ' The low-speed steering table uses the same two-region pattern, switching to
        ' OffMap_SAL_Contra at row 2.
        i = OffMap_SAL_Normal
        cellIndex = OffsetIndex_SAL + 1

        For v = 1 To CountCol_SAL
            T_Main(cellIndex).text = ">" & AwdMap(i)
            i = i + 1 : cellIndex = cellIndex + 1
        Next v
        For w = 1 To CountRow_SAL
            If w = 2 Then
                i = OffMap_SAL_Contra
            End If
            For x = 1 To CountCol_SAL
                value = AwdMap(i)
                If multiplier_SAL Then
                    T_Main(cellIndex).text = (value / 100).ToString("F2")
                Else
                    If value > 128 Then value = (value - 128) * -1
                    T_Main(cellIndex).text = value
                End If

                i = i + 1 : cellIndex = cellIndex + 1
            Next x
        Next w


        ' The front slip table has one axis row and one data row of CountCol_SAF bytes each, read
        ' contiguously from OffMap_SAF.
        i = OffMap_SAF
        cellIndex = OffsetIndex_SAF + 1
        For y = 1 To CountCol_SAF
            T_Main(cellIndex).text = ">" & AwdMap(i)
            i = i + 1 : cellIndex = cellIndex + 1
        Next y
        For z = 1 To CountCol_SAF
            value = AwdMap(i)
            If multiplier_SAF Then
                T_Main(cellIndex).text = (value / 100).ToString("F2")
            Else
                If value > 128 Then value = (value - 128) * -1
                T_Main(cellIndex).text = value
            End If

            i = i + 1 : cellIndex = cellIndex + 1
        Next z


        ' The rear slip table mirrors the front one, with its own offset and multiplier flag.
        i = OffMap_SAR
        cellIndex = OffsetIndex_SAR + 1
        For aa = 1 To CountCol_SAR
            T_Main(cellIndex).text = ">" & AwdMap(i)
            i = i + 1 : cellIndex = cellIndex + 1
        Next aa
        For ab = 1 To CountCol_SAR
            value = AwdMap(i)
            If multiplier_SAR Then
                T_Main(cellIndex).text = (value / 100).ToString("F2")
            Else
                If value > 128 Then value = (value - 128) * -1
                T_Main(cellIndex).text = value
            End If

            i = i + 1 : cellIndex = cellIndex + 1
        Next ab
        Dim str As String
        str = ""
        ' The bound is inclusive, so Num_MUN + 1 bytes become characters through Chr; zero bytes
        ' are appended like any other byte and do not end the string.
        For ac = 0 To Num_MUN
            str = str & Chr(AwdMap(OffArr_MUN + ac))
        Next ac
        TXB_Awd_Tbc1_Maps_MapUsName.Text = str


        ' The scalar fields from OffArr_NUD are read by consecutive calls that share i, so the
        ' order of calls and their type tags must follow this block's byte layout.
        i = OffArr_NUD

        ObjectProcess(funct, AwdMap, i, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_Lfb_Tps)
        ObjectProcess(funct, AwdMap, i, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_BrakeSens)
        ObjectProcess(funct, AwdMap, i, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Tps)

        'Speed UoM management
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked Then
            ' In mph mode the raw value passes through speed16 and is divided by MileConvert;
            ' setting Value throws ArgumentOutOfRangeException if the rounded result is outside
            ' the control's Minimum and Maximum.
            ObjectProcess(funct, AwdMap, i, "16bitValue", "DecPlaces_0", speed16)
            NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed.Value = Math.Round(speed16 / MileConvert)
        Else
            ObjectProcess(funct, AwdMap, i, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_Speed)
        End If

        ObjectProcess(funct, AwdMap, i, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Tps)

        'Speed UoM management
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked Then
            ObjectProcess(funct, AwdMap, i, "16bitValue", "DecPlaces_0", speed16)
            NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed.Value = Math.Round(speed16 / MileConvert)
        Else
            ObjectProcess(funct, AwdMap, i, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_Speed)
        End If

        'Speed UoM management
        If CBX_Tbc1_Appl1_AWD_TablesView_ShowMilesPH.Checked Then
            ObjectProcess(funct, AwdMap, i, "16bitValue", "DecPlaces_0", speed16)
            NUD_Awd_Tbc1_Maps_StartProgram_Speed.Value = Math.Round(speed16 / MileConvert)
        Else
            ObjectProcess(funct, AwdMap, i, "UInt16", "DecPlaces_0", NUD_Awd_Tbc1_Maps_StartProgram_Speed)
        End If

        ObjectProcess(funct, AwdMap, i, "UInt08", "DecPlaces_0", NUD_Awd_Tbc1_Maps_StartProgram_Lock)




        ' A 24-bit MapPin of zero shows the tables and clears the lock box; any other value hides
        ' them and checks the box, overriding the state read from bit_6 above.
        i = OffArr_MPin
        ObjectProcess(funct, AwdMap, i, "24bitValue", "DecPlaces_0", MapPin)
        If MapPin = 0 Then
            AWD_ShowTables()
            CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = False
        Else
            AWD_HideTables()
            CBX_Awd_Tbc1_Maps_MemoryAwd_LockUnlock.Checked = True
        End If

        i = OffArr_SNumSel
        ObjectProcess(funct, AwdMap, i, "24bitValue", "DecPlaces_0", SerialNumSelect)
        ' Zero means no serial-number restriction and is shown as "All".
        If SerialNumSelect = 0 Then
            LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial num select : All"
        Else
            LBL_Awd_Tbc1_Maps_SerialNumSelect.Text = "Serial num select : " & SerialNumSelect
        End If


        ' The remaining option bits come from fixed byte offsets 482 and 503, not from a named
        ' offset field.
        i = 482

        ObjectProcess(funct, AwdMap, i, "State", "bit_0", CBX_Awd_Tbc1_Maps_Brake_SlipRearComp)
        ObjectProcess(funct, AwdMap, i, "State", "bit_1", CBX_Awd_Tbc1_Maps_Lfb_TableAsComp)
        ObjectProcess(funct, AwdMap, i, "State", "bit_2", CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier)
        ObjectProcess(funct, AwdMap, i, "State", "bit_3", CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier)
        ObjectProcess(funct, AwdMap, i, "State", "bit_4", CBX_Awd_Tbc1_Maps_SlipAxle_Front_SteeringPriority)
        ObjectProcess(funct, AwdMap, i, "State", "bit_5", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_SteeringPriority)
        ObjectProcess(funct, AwdMap, i, "State", "bit_6", CBX_Awd_Tbc1_Maps_Brake_SteeringAngleComp)

        ' These flags are copied from the boxes only after the bits are read, so table drawing in
        ' later loads uses this map's settings.
        Compens_LFB = CBX_Awd_Tbc1_Maps_Lfb_TableAsComp.CheckState
        multiplier_SAH = CBX_Awd_Tbc1_Maps_SteeringAngle_HighSpeedCond_AsMultiplier.CheckState
        multiplier_SAL = CBX_Awd_Tbc1_Maps_SteeringAngle_LowSpeedCond_AsMultiplier.CheckState


        i = 503


        ObjectProcess(funct, AwdMap, i, "State", "bit_0", CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier)
        ObjectProcess(funct, AwdMap, i, "State", "bit_1", CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier)
        ObjectProcess(funct, AwdMap, i, "State", "bit_2", CBX_Awd_Tbc1_Maps_MemoryAwd_LimpMode)


        ' The front and rear slip multiplier flags are updated here, after their bits at offset
        ' 503 have been read.
        multiplier_SAF = CBX_Awd_Tbc1_Maps_SlipAxle_Front_AsMultiplier.CheckState
        multiplier_SAR = CBX_Awd_Tbc1_Maps_SlipAxle_Rear_AsMultiplier.CheckState


        ' Cleared last, after every control has been filled.
        ChangeTablesFlag = False

    End Sub
#End Region

#End Region

End Class
