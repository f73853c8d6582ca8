' Copies sixteen CAN transmit-message entries between the shared EcuFlashSetting data and the
' matching controls on FRM_main, one fixed group of nine ObjectProcess calls per entry.
' Can_TransmitMessage is the only routine. It passes myWay to every call unchanged, so one
' sequence of calls serves every mode that ObjectProcess tells apart. Each group's position comes
' from myOffset, which starts two past the caller's value and goes up by one between groups. All
' 144 calls share EcuFlashSetting and FRM_main, and the nine calls keep one fixed order inside
' each group, which every entry follows.
Partial Module INI
#Region "常规分配地址（6F0~8EF- can-1 通信信息配置-第1帧）"
    ''' <summary>
    ''' myOffset is passed ByVal, so the additions made here never reach the caller, and a caller
    ''' that lays out more data after this block must work out that start itself. Counting only this
    ''' Sub's own additions, the offset handed to the last group is the supplied value plus 17: the
    ''' initial 2 plus fifteen single steps.
    ''' </summary>
    Sub Can_TransmitMessage(ByVal myWay As String, ByVal myOffset As Integer) '可用区间0x6F0~0x8EF
        ' Skips two positions before the first entry, so group 00 does not start at the supplied
        ' offset itself. If a caller passes 0x6F0, the first group is handed 0x6F2.
        myOffset = myOffset + 2

        ' Group 00 starts here. Each call names a field kind in its fourth argument and a modifier
        ' in its fifth, with "-" where no modifier applies, and binds that field to one control.
        ' Every later group repeats the same nine kinds in this exact order, so a new field must
        ' go in at the same position in all sixteen groups to keep them alike.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_00)
        ' This call and the next two use the same "State" kind at the same myOffset and differ
        ' only in the bit selector: bit_7, bit_6 and bit_4, each tied to its own check control.
        ' bit_5 and bits 0 to 3 are named by no call in this Sub, and each control must keep a
        ' distinct selector so that two controls never share one bit.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_00)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_00)
        ' The length control goes through LowNibbleIndex rather than the plain Index kind used by
        ' the first and last calls of the group. Swapping the two kinds would change how the same
        ' selection is handled.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_00)
        ' The identifier is the only field in the group passed as 32bitHex. The other eight use
        ' Index, State, LowNibbleIndex, UInt08 or IndexFreq.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_00)
        ' The repeat time is processed as UInt08 with the DecPlaces_1 modifier, the only call in
        ' the group with a modifier other than "-" or a bit selector. Its control name has a
        ' different prefix from the other eight controls in the group, so a search on their shared
        ' name part does not find it.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00)
        ' Frequency has its own IndexFreq kind instead of plain Index. Changing it to Index would
        ' treat the selection differently from what this group keeps for every entry.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_00)
        ' The last field of each group uses the plain Index kind again, like the first call, but
        ' with its own control. Both calls stay in the group, so the group keeps nine fields.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00)
        ' Moves to the next entry. This single step is the only spacing the Sub itself puts
        ' between groups, so group 01 is handed the start of group 00 plus one: 0x6F3 for a
        ' supplied 0x6F0.
        myOffset = myOffset + 1

        ' Group 01 repeats group 00 field for field. Only the control suffix changes, from _00 to
        ' _01, and the same pattern holds for every group down to _15.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01)
        myOffset = myOffset + 1

        ' Group 02 is reached with the supplied offset plus 4 from this Sub's own steps: 0x6F4 for
        ' a supplied 0x6F0.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02)
        ' After this step, counting the Sub's own additions, group 03 starts at the supplied value
        ' plus 5.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03)
        ' Group 04 is handed the supplied value plus 6 by the Sub's own steps. The gap between any
        ' two neighbouring groups stays one, whatever the group number.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04)
        ' After this step group 05 begins at the supplied value plus 7: 0x6F7 for a supplied
        ' 0x6F0.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05)
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06)
        ' Group 07 follows at the supplied value plus 9. Each group's start can be found as the
        ' supplied value plus 2 plus its two-digit suffix, counting only this Sub's steps.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07)
        ' Group 08 is handed the supplied value plus 10. For a supplied 0x6F0 that is 0x6FA.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08)
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09)
        ' Adding a group in the middle would move every later group's start up by one. The control
        ' suffixes are the only thing that tells the groups apart, so each group's suffix has to
        ' stay in step with its place in this sequence.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10)
        ' Group 11 comes next at the supplied value plus 13: 0x6FD for a supplied 0x6F0.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11)
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12)
        ' Group 13 is handed the supplied value plus 15 by the Sub's own additions.
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13)
        myOffset = myOffset + 1

        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14)
        ' This is the fifteenth and last increment in the Sub. After it, myOffset holds the
        ' supplied value plus 17.
        myOffset = myOffset + 1

        ' Group 15 is the last entry. By this Sub's own additions it is handed the supplied offset
        ' plus 17, which is 0x701 for a supplied 0x6F0.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_15)
        ' No step follows this call. myOffset is ByVal and is not read again, so an increment here
        ' would have no effect outside this Sub.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15)
    End Sub
#End Region
End Module
