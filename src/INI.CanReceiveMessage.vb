' Maps a block of sixteen numbered receive-message slots between the EcuFlashSetting data and
' their controls on FRM_main by handing each field to ObjectProcess with a direction string, a
' field kind and a format hint. Can_ReceiveMessage is the only member. It moves the starting
' offset past two positions, then works through slots 00 to 15 in ascending order, making the same
' six calls for each slot. Before every slot after the first, it steps the offset by one. Every
' call receives the caller's myWay unchanged and the same EcuFlashSetting, so the whole block is
' handled in one direction per run.
Partial Module INI
    ''' <summary>
    ''' myOffset is passed ByVal, so the additions made below stay local and the caller's variable
    ''' keeps its value. A caller that needs the position after this block must work it out itself:
    ''' with sixteen slots, the additions here total 2 + 15 = 17.
    ''' </summary>
    Public Sub Can_ReceiveMessage(ByVal myWay As String, ByVal myOffset As Integer)
        ' Skips two positions before slot 00. For example, a caller passing 40 reaches slot 00
        ' with 42.
        myOffset += 2
        ' All six calls of a slot receive the same myOffset variable, with no explicit step
        ' between them. Each call in a slot differs only in field kind, format hint and target
        ' control.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_00)
        ' This call and the next both use the "State" kind but name different bits, bit_7 and
        ' bit_4. Two separate controls of the slot are therefore tied to one State field, each
        ' through its own named bit, so both calls have to be kept in step if either bit changes.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_00)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_00)
        ' In this method Index, LowNibbleIndex and 32bitHex are always paired with "-". State and
        ' UInt08 always carry a named hint instead.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_00)
        ' The ID text control is paired with the "32bitHex" kind in all sixteen slots. A control
        ' swapped in here must suit whatever handling ObjectProcess applies to that kind.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_00)
        ' The timeout is the only call per slot that carries a decimal-place hint, "DecPlaces_2",
        ' with the "UInt08" kind. The same pairing repeats in every slot, so changing its
        ' precision means editing all sixteen timeout lines alike.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_00)

        ' Each later slot is one position past the previous one, and this step must come before
        ' the slot's six calls. Removing or duplicating a step would shift every following slot
        ' onto another slot's position.
        myOffset += 1
        ' Slot 01 mirrors slot 00 except for the _01 control suffix. Every slot keeps the same six
        ' kinds in the same order, which is the pattern to follow when adding a slot.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_01)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_01)

        ' Counting only the additions in this method, slot 02 sits at the start plus 4: 2 for the
        ' initial skip, then one each for slots 01 and 02.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_02)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_02)

        ' Slot 03 sits at the start plus 5, one past slot 02.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_03)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_03)

        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_04)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_04)

        ' Slot 05 sits at the start plus 7. In general, slot n sits at the start plus 2 plus n, so
        ' the control suffix always matches the number of single steps taken.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_05)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_05)

        ' Slot 06 sits at the start plus 8, or 48 for a start of 40.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_06)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_06)

        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_07)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_07)

        ' Slot 08 sits at the start plus 10. The two-digit, zero-padded suffixes each name a
        ' distinct set of FRM_main controls, so no control is handled by two slots.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_08)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_08)

        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_09)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_09)

        ' Slot 10 sits at the start plus 12. Its calls still receive the same myWay as slot 00,
        ' since nothing in this method alters it.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_10)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_10)

        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_11)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_11)

        ' Slot 12 sits at the start plus 14.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_12)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_12)

        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_13)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13)

        ' Slot 14 sits at the start plus 16.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_14)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14)

        ' Slot 15 is the last group and sits at the start plus 17, for example 57 for a start of
        ' 40. Nothing after it advances myOffset again.
        myOffset += 1
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_15)
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_15)
        ' This is the final call of the method. With sixteen slots of six calls each, one run of
        ' Can_ReceiveMessage makes 96 ObjectProcess calls, all in the order written.
        ObjectProcess(myWay, EcuFlashSetting, myOffset, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15)

    End Sub

End Module
