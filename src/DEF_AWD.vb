''' <summary>
''' Shared state for an AWD map editor, kept as Public module fields that forms read and write
''' directly. AwdMap is a 513-byte map image, and the OffMap_/OffArr_ constants give where each
''' table or block starts inside it. The CountCol_/CountRow_ pairs give each table's grid size, and
''' the remaining fields hold colours, display scales and mouse, keyboard and edit state.
''' CoilCurrFill loads a fixed 20-row lookup table. NewAwdMap writes a default map whose block
''' boundaries fall exactly on the OffMap_/OffArr_ offsets, so moving an offset means changing the
''' fill loops too, and the reverse.
''' </summary>
Module DEF_AWD

    ''' <summary>
    ''' VB array bounds are inclusive, so each of these three arrays holds 513 elements, indices 0
    ''' to 512; NewAwdMap writes no byte past index 503.
    ''' </summary>
    Public AwdMap(512) As Byte
    Public AwdSetup(512) As Byte
    Public ArrMapEditSelect(512) As Boolean
    Public Main_LocationX As Integer
    Public Main_LocationY As Integer
    Public Dialog_Simulator_LocationX As Integer
    Public Dialog_Simulator_LocationY As Integer

    Public EcuUserNameNumChar As Integer = 32
    ''' <summary>
    ''' The upper bound is EcuUserNameNumChar - 1, so the buffer holds exactly EcuUserNameNumChar
    ''' bytes, 32 by default; the bound is fixed when the module initialises, and a later change to
    ''' the count does not resize it.
    ''' </summary>
    Public EcuUserName(EcuUserNameNumChar - 1) As Byte
    Public HeadersColor As Color = SystemColors.Control
    Public HeadersColorEdit As Color = Color.Yellow
    Public HeadersColorRepare As Color = Color.LightSalmon
    Public CellColor As Color = Color.White
    Public CellColorEdit As Color = Color.Aqua
    Public SpeedConversion As Integer = 100 'km(mile)/h * 100
    Public AWD_MonitorSequ As Integer = 4
    Public SpeedMax As Integer = 999
    Public BrkSensitivMax As Integer = 300
    Public SteeringAngle As Integer = 90
    Public SlipFL As Integer = 0
    Public SlipFR As Integer = 0
    Public TPSScale As Integer = 100
    Public SpeedScale As Integer = 350
    Public BrakeScale As Integer = 100
    Public AccuScale As Integer = 200
    Public TempScale As Integer = 140
    Public GScale As Integer = 100
    Public SlipScale As Integer = 100
    Public ACDScale As Integer = 100
    Public Code1A As Integer = &H27
    Public Code1B As Integer = &H55
    Public Code2A As Integer = &H66
    Public Code2B As Integer = &H4D
    Public Code3A As Integer = &H35
    Public Code3B As Integer = &H63
    Public Code4A As Integer = &H11
    Public Code4B As Integer = &H30
    ''' <summary>
    ''' The table has 20 rows, each a pair: column 0 and column 1, both filled in ascending order by
    ''' CoilCurrFill.
    ''' </summary>
    Public CoilCurrent(19, 1) As Single

    Public MapReadFault As Boolean

    Public textbox As New TextBox
    Public T_Main As New Collection
    Public T_LFB As New Collection
    Public T_MainCnt As Integer = 0
    Public CheckHeadesflag As Boolean = False
    Public T_Main_CheckHeader() As Boolean

    Public EditNumCell As Integer
    Public LeftMouseDown As Boolean = False
    Public StartCell As Integer = 19
    Public EndCell As Integer = 19
    Public EditIndex As Integer = 1
    Public OffsetCell As Integer = 19
    Public ActiveMap As Integer
    Public MapPin As Integer
    Public SerialNumSelect As Integer

    Public SpeedHeader As Boolean = False
    Public PectHeader As Boolean = False
    Public SteerHeader As Boolean = False
    Public SlipHeader As Boolean = False
    Public SlipTable As Boolean = False
    Public LoadSetupFlag As Boolean = False
    Public ChangeTablesFlag As Boolean = False
    Public s As String
    Public Col As Integer
    Public MouseStartX As Integer
    Public MouseStartY As Integer
    Public MouseEndX As Integer
    Public MouseEndY As Integer
    Public StartPointXLast As Integer
    Public StartPointYLast As Integer
    Public index As Integer
    Public CountCol As Integer
    Public CountRow As Integer

    Public StartPointX As Integer
    Public StartPointY As Integer
    Public EndPointX As Integer
    Public EndPointY As Integer
    Public StartIndex As Integer
    Public EndIndex As Integer

    Public TB_SizeX As Integer = 30
    Public TB_SizeY As Integer = 20
    Public TB_ComSizeX As Integer = 36

    Public Edit_SAH_Table As Boolean
    Public Edit_SAL_Table As Boolean
    Public Edit_SAF_Table As Boolean
    Public Edit_SAR_Table As Boolean

    ''' <summary>
    ''' In each table's byte layout, a header of 15 two-byte values comes first, then CountRow rows
    ''' of 17 bytes, each a row label followed by CountCol cells; main takes 30 + 10*17 = 200 bytes,
    ''' so LFB starts at 2 + 200 = 202.
    ''' </summary>
    Public OffMap_main As Integer = 2
    Public OffX_main As Integer = 10
    Public OffY_main As Integer = 32
    Public CountCol_main As Integer = 16
    Public CountRow_main As Integer = 10
    Public OffMap_LFB As Integer = 202
    Public OffX_LFB As Integer = 10
    Public OffY_LFB As Integer = 280
    Public CountCol_LFB As Integer = 16
    Public CountRow_LFB As Integer = 1
    ''' <summary>
    ''' LFB takes 30 + 1*17 = 47 bytes after 202, giving 249 here; BRK then takes 30 + 5*17 = 115
    ''' bytes and ends at 363.
    ''' </summary>
    Public OffMap_BRK As Integer = 249
    Public OffX_BRK As Integer = 10
    Public OffY_BRK As Integer = 381
    Public CountCol_BRK As Integer = 16
    Public CountRow_BRK As Integer = 5
    ''' <summary>
    ''' The SA tables have no header; they are packed blocks of 10 bytes per row, so SAH Normal (2
    ''' rows) spans 364–383 and SAL starts at 384, SAF at 404, SAR at 424, and the next block at
    ''' 444.
    ''' </summary>
    Public OffMap_SAH_Normal As Integer = 364
    Public OffMap_SAH_Contra As Integer = 483
    Public OffX_SAH As Integer = 12
    Public OffY_SAH As Integer = 39
    Public CountCol_SAH As Integer = 10
    Public CountRow_SAH As Integer = 2
    Public OffMap_SAL_Normal As Integer = 384
    Public OffMap_SAL_Contra As Integer = 493
    Public OffX_SAL As Integer = 12
    Public OffY_SAL As Integer = 160
    Public CountCol_SAL As Integer = 10
    Public CountRow_SAL As Integer = 2
    Public OffMap_SAF As Integer = 404
    Public OffX_SAF As Integer = 12
    Public OffY_SAF As Integer = 38
    Public CountCol_SAF As Integer = 10
    Public CountRow_SAF As Integer = 1
    Public OffMap_SAR As Integer = 424
    Public OffX_SAR As Integer = 12
    Public OffY_SAR As Integer = 102
    Public CountCol_SAR As Integer = 10
    Public CountRow_SAR As Integer = 1

    Public OffX_MUN As Integer = 10
    Public OffY_MUN As Integer = 540
    Public OffArr_MUN As Integer = 444
    Public Num_MUN As Integer = 20
    ''' <summary>
    ''' Module fields initialise in declaration order, so this must stay below Num_MUN to evaluate
    ''' to 444 + 20 = 464; declared above it, it would read Num_MUN as 0.
    ''' </summary>
    Public OffArr_NUD As Integer = OffArr_MUN + Num_MUN
    Public OffArr_MPin As Integer = 476
    Public OffArr_SNumSel As Integer = 479
    Public OffSet_PWMD As Integer = 5
    Public OffSet_Burn As Integer = 7

    Public Flag1 As Boolean = False
    Public Flag2 As Boolean = False
    Public Flag4 As Boolean = False
    Public ArrowLeft As Boolean = False
    Public ArrowRight As Boolean = False
    Public ArrowUp As Boolean = False
    Public ArrowDown As Boolean = False
    Public ArrowPress As Boolean = False
    Public ShiftPress As Boolean = False
    Public MinusChr As Boolean = False
    Public LastMinus As Boolean = False
    Public OffsetIndex_main As Integer
    Public OffsetIndex_LFB As Integer
    Public OffsetIndex_BRK As Integer
    Public OffsetIndex_SAH As Integer
    Public OffsetIndex_SAL As Integer
    Public OffsetIndex_SAF As Integer
    Public OffsetIndex_SAR As Integer
    Public ClickOn_main As Boolean
    Public Edit_main As Boolean
    Public All_main As Boolean
    Public ClickOn_LFB As Boolean
    Public Edit_LFB As Boolean
    Public All_LFB As Boolean
    Public ClickOn_BRK As Boolean
    Public Edit_BRK As Boolean
    Public All_BRK As Boolean
    Public ClickOn_SAH As Boolean
    Public Edit_SAH As Boolean
    Public All_SAH As Boolean
    Public ClickOn_SAL As Boolean
    Public Edit_SAL As Boolean
    Public All_SAL As Boolean
    Public ClickOn_SAF As Boolean
    Public Edit_SAF As Boolean
    Public All_SAF As Boolean
    Public ClickOn_SAR As Boolean
    Public Edit_SAR As Boolean
    Public All_SAR As Boolean
    Public EditString As String
    Public FirstNotConnected As Boolean

    Public Pointer1 As Integer
    Public Pointer2 As Integer
    Public Pointer3 As Integer
    Public Pointer4 As Integer

    ''' <summary>
    ''' Both columns are hard-coded here; the table stays empty, all zeros, until this is called.
    ''' </summary>
    Public Sub CoilCurrFill()
        CoilCurrent(0, 0) = 20
        CoilCurrent(1, 0) = 40
        CoilCurrent(2, 0) = 60
        CoilCurrent(3, 0) = 90
        CoilCurrent(4, 0) = 120
        CoilCurrent(5, 0) = 150
        CoilCurrent(6, 0) = 180
        CoilCurrent(7, 0) = 200
        CoilCurrent(8, 0) = 230
        CoilCurrent(9, 0) = 262
        CoilCurrent(10, 0) = 275
        CoilCurrent(11, 0) = 315
        CoilCurrent(12, 0) = 330
        CoilCurrent(13, 0) = 360
        CoilCurrent(14, 0) = 375
        CoilCurrent(15, 0) = 400
        CoilCurrent(16, 0) = 420
        CoilCurrent(17, 0) = 445
        CoilCurrent(18, 0) = 464
        CoilCurrent(19, 0) = 490

        CoilCurrent(0, 1) = 0.05
        CoilCurrent(1, 1) = 0.1
        CoilCurrent(2, 1) = 0.15
        CoilCurrent(3, 1) = 0.3
        CoilCurrent(4, 1) = 0.45
        CoilCurrent(5, 1) = 0.6
        CoilCurrent(6, 1) = 0.8
        CoilCurrent(7, 1) = 1.1
        CoilCurrent(8, 1) = 1.3
        CoilCurrent(9, 1) = 1.7
        CoilCurrent(10, 1) = 2
        CoilCurrent(11, 1) = 2.5
        CoilCurrent(12, 1) = 2.8
        CoilCurrent(13, 1) = 3.3
        CoilCurrent(14, 1) = 3.7
        CoilCurrent(15, 1) = 4.1
        CoilCurrent(16, 1) = 4.5
        CoilCurrent(17, 1) = 5.1
        CoilCurrent(18, 1) = 5.5
        CoilCurrent(19, 1) = 6.3
    End Sub

    ''' <summary>
    ''' The default map is built by a single running write index, so each block must write exactly
    ''' its size, or every later table shifts off its OffMap_ offset.
    ''' </summary>
    Public Sub NewAwdMap()
        Dim valueInt As Integer
        Dim i, j, index2 As Integer
        Dim helpStr As String

        ' The flag is raised for the whole rebuild and cleared only after the last byte; if an
        ' exception is thrown partway, it stays True.
        ChangeTablesFlag = True

        ' Bytes 0 and 1 come before OffMap_main (2) and are zeroed.
        AwdMap(0) = 0
        AwdMap(1) = 0

        index2 = 2

        valueInt = 20

        For i = 1 To 15
            helpStr = "Write"
            ' The running offsets land on OffMap_LFB, OffMap_BRK and OffMap_SAH_Normal only if
            ' each ObjectProcess write stores two bytes at index2 and advances it by two, for 15
            ' header values from 20 to 300 in steps of 20.
            ObjectProcess(helpStr, AwdMap, index2, "16bitValue", "DecPlaces_0", valueInt)
            valueInt += 20
        Next

        valueInt = 0

        ' There are 10 rows of 17 bytes: the label runs from 10 to 100 in steps of 10, and 16 zero
        ' cells follow; starting at 32, index2 ends at 202.
        For i = 1 To 10
            valueInt += 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            For j = 0 To 15
                AwdMap(index2) = CByte(0)
                index2 += 1
            Next
        Next

        valueInt = 20

        For i = 1 To 15
            helpStr = "Write"
            ObjectProcess(helpStr, AwdMap, index2, "16bitValue", "DecPlaces_0", valueInt)
            valueInt += 20
        Next

        valueInt = 0

        ' The LFB table has a single row, labelled 10, with 16 zero cells, which brings index2 to
        ' 202 + 30 + 17 = 249.
        For i = 1 To 1
            valueInt += 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            For j = 0 To 15
                AwdMap(index2) = CByte(0)
                index2 += 1
            Next
        Next

        valueInt = 20

        For i = 1 To 15
            helpStr = "Write"
            ObjectProcess(helpStr, AwdMap, index2, "16bitValue", "DecPlaces_0", valueInt)
            valueInt += 20
        Next

        valueInt = 0

        ' There are five BRK rows with labels from 20 to 100 in steps of 20; after the header and
        ' 5*17 bytes, index2 reaches 364.
        For i = 1 To 5
            valueInt += 20
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            For j = 0 To 15
                AwdMap(index2) = CByte(0)
                index2 += 1
            Next
        Next

        ' The first SAH row gets 10 odd values, 3, 5 … 21, and the zero loop below fills its
        ' second row (374–383).
        valueInt = 3

        For i = 1 To 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            valueInt += 2
        Next

        ' This loop covers the rest of the SAH table, so SAL starts right after it at 384.
        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' SAL repeats the SAH pattern: 3 to 21 in 384–393, then zeros in 394–403.
        valueInt = 3

        For i = 1 To 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            valueInt += 2
        Next

        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' SAF at 404 gets values 5 to 50 in steps of 5; the 10 zeros after it fill 414–423, so SAR
        ' starts at 424.
        valueInt = 5

        For i = 1 To 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            valueInt += 5
        Next

        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' SAR repeats the SAF pattern in 424–433, and zeros fill 434–443, leaving index2 at 444,
        ' which is OffArr_MUN.
        valueInt = 5

        For i = 1 To 10
            AwdMap(index2) = CByte(valueInt)
            index2 += 1
            valueInt += 5
        Next

        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' The block at OffArr_MUN holds Num_MUN (20) bytes: three set bytes at 444–446, then the
        ' loop below zeroes 447 through 463.
        AwdMap(444) = CByte(110)
        AwdMap(445) = CByte(101)
        AwdMap(446) = CByte(119)

        For i = 1 To 17
            AwdMap(446 + i) = CByte(0)
        Next

        ' Bytes 464 to 482 start at OffArr_NUD (464) and are set one by one; 476 is OffArr_MPin
        ' and 479 is OffArr_SNumSel, and both start at 0. Every value is at most 100, so CByte
        ' cannot overflow.
        AwdMap(464) = CByte(15)
        AwdMap(465) = CByte(100)
        AwdMap(466) = CByte(0)
        AwdMap(467) = CByte(30)
        AwdMap(468) = CByte(50)
        AwdMap(469) = CByte(0)
        AwdMap(470) = CByte(30)
        AwdMap(471) = CByte(50)
        AwdMap(472) = CByte(0)
        AwdMap(473) = CByte(40)
        AwdMap(474) = CByte(0)
        AwdMap(475) = CByte(100)
        AwdMap(476) = CByte(0)
        AwdMap(477) = CByte(0)
        AwdMap(478) = CByte(0)
        AwdMap(479) = CByte(0)
        AwdMap(480) = CByte(0)
        AwdMap(481) = CByte(0)
        AwdMap(482) = CByte(0)

        ' 483 is OffMap_SAH_Contra; its 10 bytes are zeroed here and are written apart from the
        ' Normal SAH block.
        index2 = 483

        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' 493 is OffMap_SAL_Contra; its 10 zeroed bytes end at 502.
        index2 = 493

        For i = 1 To 10
            AwdMap(index2) = CByte(0)
            index2 += 1
        Next

        ' After this byte, indices 504 to 512 of AwdMap keep whatever they held before, since
        ' NewAwdMap never writes them.
        AwdMap(503) = CByte(0)

        ChangeTablesFlag = False

    End Sub

End Module
