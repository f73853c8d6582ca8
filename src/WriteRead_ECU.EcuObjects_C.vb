''' <summary>
''' This module maps the CAN page of frm_main and the related module variables to the unit's
''' settings buffers, in either direction.
''' </summary>
Module WriteRead_ECU

    ''' <summary>
    ''' All CAN settings are mapped between frm_main, a few module variables and one buffer in a
    ''' single fixed order. Each field's position comes only from the call order and the index
    ''' handling. Adding, dropping or reordering a call shifts everything after it, and both
    ''' directions then stop matching a buffer laid out the old way.
    ''' </summary>
    Public Sub EcuObjects_C(ByVal myWay As String)

        ' The read buffer is the default target; only the write branch below replaces it.
        Dim myMessage As Array = ReadMCU_C
        ' Numbering starts at 1, so no call here addresses position 0 directly.
        Dim myMessageIndex As Integer = 1

        ' Write mode switches the target to WriteMCU_C, while read mode keeps ReadMCU_C. Nothing
        ' after this branch depends on the mode, so the one sequence of calls below serves both
        ' directions.
        If myWay Is "Write" Then
            ' Only the exact string "Write" reaches this assignment. Any other value of myWay,
            ' such as "Read" or a different spelling or case, leaves myMessage on ReadMCU_C and
            ' skips the clear. The calls below then pass that same myWay and the read buffer to
            ' ObjectProcess. The clear covers the whole array from position 0, including the
            ' position that no call here addresses by its starting value.
            myMessage = WriteMCU_C
            ' Clearing first means any byte or bit the calls below leave untouched goes out as
            ' zero, instead of keeping a value from an earlier write. Read mode skips this and
            ' uses ReadMCU_C as it stands.
            Array.Clear(myMessage, 0, myMessage.Length)
        End If

        'Can_Ctrl_ConfigFuga
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_Can1_Active)
        ' In this block the increment sits between a bus's Active flag and its speed, not after
        ' the speed. The next bus's Active call follows the speed with no increment. Keep this
        ' placement when adding or removing a bus.
        myMessageIndex += 1
        ' Counting only the increments written in this method, Can1 Active used the starting value
        ' 1 and this speed call sees 2. The Can2 Active call on the next line sees the same 2,
        ' because no increment separates them. Whether the two fields share a position depends on
        ' what ObjectProcess does with the index, not on anything in this method.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_Can1_Speed)
        ' Can2 uses the same pattern as Can1: "State" with "bit_7" for a checkbox, then "Index"
        ' for a combo box. The control references are the only link to the form, so renaming a
        ' control there means changing it here, or neither direction maps it.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_Can2_Active)
        ' This is the second increment of the bus block, taking the index from 2 to 3. The four
        ' increments in this block together move it from 1 to 5.
        myMessageIndex += 1
        ' Can2 Speed sees 3 by this method's count. Speed uses "Index" with a "-" second argument.
        ' Every combo box in this method is passed that way except Length ("LowNibbleIndex") and
        ' transmit Freq ("IndexFreq").
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_Can2_Speed)
        ' Can3 Active sees the same 3 as Can2 Speed, which mirrors the Can1 Speed and Can2 Active
        ' pair above.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_Can3_Active)
        ' This third increment takes the index from 3 to 4.
        myMessageIndex += 1
        ' Can3 Speed sees 4 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_Can3_Speed)
        ' Can4 Active is the last flag of the bus block and also sees 4. A fifth bus would need an
        ' Active call, an increment and a Speed call after Can4 Speed, in that order. That adds
        ' one increment and moves every later field by one.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_Can4_Active)
        ' This fourth and last increment of the bus block takes the index from 4 to 5.
        myMessageIndex += 1
        ' Can4 Speed sees 5. No increment follows it, so CanMessReceiveNum, the next call, starts
        ' from the same 5 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_Can4_Speed)

        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        'Can_Ctrl_ReceiveMessages
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessReceiveNum)
        ' Both receive counts come from module variables, not form controls. Neither has an
        ' explicit increment, and they precede the sixteen receive rows.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessReceiveByteNum)

        'Can_Ctrl_MemReceiveMess[0]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_00)
        ' Within a row the calls have no explicit increment between them. Only the += 1 at the end
        ' of each row adds one, on top of wherever the row's own calls leave the index.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_00)
        ' Bit 4 for Ext, bit 7 for Active and the low nibble (bits 0 to 3) used for length do not
        ' overlap. If they share one byte, Active and Ext set with length index 8 give 0x80 + 0x10
        ' + 0x08 = 0x98.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_00)
        ' Length is the only receive field passed as "LowNibbleIndex". Classic CAN frames carry 0
        ' to 8 data bytes, and any value from 0 to 15 fits in four bits. A length index up to 8
        ' therefore stays clear of bit 4 (Ext) and bit 7 (Active).
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_00)
        ' The identifier comes from a text box (TXB prefix) through "32bitHex", unlike the
        ' checkboxes and combo boxes around it. Thirty-two bits can hold either an 11-bit standard
        ' or a 29-bit extended CAN identifier.
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_00)
        ' The receive timeout passes "DecPlaces_2" and the transmit repeat time passes
        ' "DecPlaces_1". Keep the argument for each section when copying a row from one section to
        ' the other.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_00)
        ' Every receive row from 0 to 15 ends with one increment. Keep all sixteen rows the same
        ' shape so the transmit section starts at the same place as before.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[1]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_01)
        ' Counting only this method's increments, every call in receive row 1 sees 6: the 5 that
        ' row 0 saw, plus the increment that closed row 0. Receive row k in general sees 5 + k, so
        ' row 15 sees 20.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_01)
        ' Every control in this row ends in _01. Suppose a copied row keeps one stale suffix: read
        ' and write would both map the other row's control into this slot. Because the two
        ' directions agree, the slip would not show up as a mismatch between them.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_01)
        ' The timeout keeps "DecPlaces_2", as in every receive row. Only the second argument marks
        ' this as a receive-style number field, since the kind "UInt08" is the same one the
        ' transmit repeat time uses.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_01)
        ' This closes receive row 1, taking the index from 6 to 7.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[2]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_02)
        ' Receive row 2 sees 7 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_02)
        ' Length here uses the same "LowNibbleIndex" kind and "-" argument as rows 0 and 1. A
        ' different kind in one row would change only that row's mapping, while the positions of
        ' later rows would stay where they are.
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_02)
        ' This closes receive row 2, 7 to 8.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[3]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_03)
        ' Receive row 3 sees 8 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_03)
        ' The row's last field is the timeout, and no field follows it before the increment. A new
        ' receive field would go here, and it would have to be added to all sixteen rows to keep
        ' them the same shape.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_03)
        ' This closes receive row 3, 8 to 9.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[4]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_04)
        ' Receive row 4 sees 9 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_04)
        ' This closes receive row 4, 9 to 10.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[5]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_05)
        ' Receive row 5 sees 10 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_05)
        ' This closes receive row 5, 10 to 11.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[6]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_06)
        ' Receive row 6 sees 11 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_06)
        ' This closes receive row 6, 11 to 12.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[7]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_07)
        ' Receive row 7 sees 12 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_07)
        ' This closes receive row 7, 12 to 13.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[8]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_08)
        ' Receive row 8 sees 13 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_08)
        ' The timeout of row 8 is the last call before the increment that sits by the row 9
        ' header, so row 8 is six calls long like the others.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_08)

        ' This increment closes row 8, even though it sits next to the row 9 header.
        myMessageIndex += 1
        'Can_Ctrl_MemReceiveMess[9]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_09)
        ' Receive row 9 sees 14 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_09)
        ' This closes receive row 9, 14 to 15.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[10]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_10)
        ' Receive row 10 sees 15 by this method's count. From here on the suffixes have two
        ' significant digits (_10 to _15), which makes a one-digit slip in a copied row easy to
        ' miss.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_10)
        ' This closes receive row 10, 15 to 16.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[11]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_11)
        ' Receive row 11 sees 16 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_11)
        ' This closes receive row 11, 16 to 17.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[12]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_12)
        ' Receive row 12 sees 17 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_12)
        ' This is row 12's last field. Its closing increment comes after the blank line, beside
        ' the row 13 header.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_12)

        ' This increment closes row 12, even though it sits next to the row 13 header.
        myMessageIndex += 1
        'Can_Ctrl_MemReceiveMess[13]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_13)
        ' Receive row 13 sees 18 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_13)
        ' This closes receive row 13, 18 to 19.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[14]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_14)
        ' Receive row 14 sees 19 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_14)
        ' This closes receive row 14, 19 to 20.
        myMessageIndex += 1

        'Can_Ctrl_MemReceiveMess[15]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Can_15)
        ' Receive row 15, the last, sees 20 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Active_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemReceiveMess_Length_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemReceiveMess_ID_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_2", frm_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_15)
        ' This closes receive row 15, taking the index from 20 to 21. The sixteen receive
        ' increments add 16 to the 5 the bus block left, so the transmit counts start at 21 by
        ' this method's count.
        myMessageIndex += 1

        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        'Can_Ctrl_TransmitMessages
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessTransmitNum)
        ' The transmit counts mirror the receive counts: two module variables with no increment of
        ' their own, placed before the sixteen transmit rows.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessTransmitByteNum)

        'Can_Ctrl_MemTransmitMess[0]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_00)
        ' Counting only this method's increments, every call in transmit row 0 sees 21, the same
        ' value as the two transmit counts before it. Transmit row k sees 21 + k, so row 15 sees
        ' 36.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_00)
        ' Transmit rows add a Delay flag in bit 6, which receive rows lack. A transmit row has
        ' nine calls against six for a receive row: Delay, frequency and DirectCopyFrom are the
        ' extra three.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00)
        ' Ext keeps bit 4, as in receive rows. Transmit rows name bits 7, 6 and 4 plus the low
        ' nibble, and no call in this method names bit 5. If these fields share one byte, Active,
        ' Delay and Ext set with length index 8 give 0x80 + 0x40 + 0x10 + 0x08 = 0xD8.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_00)
        ' Length uses the same "LowNibbleIndex" kind as the receive rows, so the 0 to 8 range of
        ' classic CAN frames fits below the flag bits here too.
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_00)
        ' The transmit ID uses the same "32bitHex" kind and text box pattern as the receive ID.
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_00)
        ' The repeat-time controls use a different naming pattern
        ' (NUD_Main_Tbc1_Can_TransmitMess_...) from the rest of the row, so search for them under
        ' that name.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00)
        ' Frequency goes through "IndexFreq", a kind distinct from the plain "Index" used for the
        ' other combo boxes in this row.
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_00)
        ' DirectCopyFrom is the ninth and last field of the row and goes through plain "Index",
        ' like the Can combo box that opens the row.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_00)
        ' Every transmit row ends with one increment after its DirectCopyFrom field. Keep all
        ' sixteen rows the same shape.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[1]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_01)
        ' Transmit row 1 sees 22 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_01)
        ' The repeat time keeps "DecPlaces_1" and the NUD_Main_Tbc1_Can_TransmitMess_ name pattern
        ' in this row and every later one, with only the numeric suffix changing.
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01)
        ' Freq keeps "IndexFreq" here as in row 0. Changing it to "Index" would alter how this one
        ' control is mapped, without moving any later field.
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_01)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_01)
        ' This closes transmit row 1, 22 to 23.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[2]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_02)
        ' Transmit row 2 sees 23 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_02)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_02)
        ' This closes transmit row 2, 23 to 24.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[3]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_03)
        ' Transmit row 3 sees 24 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_03)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_03)
        ' This closes transmit row 3, 24 to 25.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[4]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_04)
        ' Transmit row 4 sees 25 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_04)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_04)
        ' This closes transmit row 4, 25 to 26.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[5]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_05)
        ' Transmit row 5 sees 26 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_05)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_05)
        ' This closes transmit row 5, 26 to 27.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[6]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_06)
        ' Transmit row 6 sees 27 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_06)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_06)
        ' This closes transmit row 6, 27 to 28.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[7]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_07)
        ' Transmit row 7 sees 28 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_07)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_07)
        ' This closes transmit row 7, 28 to 29.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[8]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_08)
        ' Transmit row 8 sees 29 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_08)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_08)
        ' This closes transmit row 8, 29 to 30.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[9]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_09)
        ' Transmit row 9 sees 30 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_09)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_09)
        ' This closes transmit row 9, 30 to 31.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[10]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_10)
        ' Transmit row 10 sees 31 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_10)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_10)
        ' This closes transmit row 10, 31 to 32.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[11]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_11)
        ' Transmit row 11 sees 32 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_11)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_11)
        ' DirectCopyFrom of row 11 is the last field before the increment that follows the blank
        ' line.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_11)

        ' The blank lines around this increment and in the next rows do not affect the layout;
        ' only the call order does.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[12]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_12)
        ' Transmit row 12 sees 33 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_12)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_12)
        ' Row 12 ends here with the same nine calls as row 0: Can, Active, Delay, Ext, Length, ID,
        ' RepeatTime, Freq, DirectCopyFrom.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_12)

        ' This closes transmit row 12, 33 to 34.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[13]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_13)
        ' Transmit row 13 sees 34 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_13)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_13)

        ' This closes transmit row 13, 34 to 35.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[14]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_14)
        ' Transmit row 14 sees 35 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_14)
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_14)

        ' This closes transmit row 14, 35 to 36.
        myMessageIndex += 1

        'Can_Ctrl_MemTransmitMess[15]
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Can_15)
        ' Transmit row 15, the last, sees 36 by this method's count.
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_7", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Active_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_6", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "State", "bit_4", frm_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "LowNibbleIndex", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Length_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "32bitHex", "-", frm_main.TXB_Tbc1_Can1_MemTransmitMess_ID_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "UInt08", "DecPlaces_1", frm_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_15)
        ObjectProcess(myWay, myMessage, myMessageIndex, "IndexFreq", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_15)
        ' This is the last row field before the data arrays. Its closing increment takes the index
        ' from 36 to 37: 1 at the start plus 4 bus, 16 receive and 16 transmit increments.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Index", "-", frm_main.CMB_Tbc1_Can1_MemTransmitMess_DirectCopyFrom_15)
        ' This closes the last transmit row. The data array section follows directly.
        myMessageIndex += 1

        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        '************************************************************************************************************************************************************
        'Can_Ctrl_MessageDataArrays

        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessReceiveDataNum)
        ' Each data array comes right after its two counts, receive first and then transmit.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessReceiveDataByteNum)
        ' In "Array" calls the second argument is the variable's own name as text rather than "-".
        ' Keep it matching the variable if either is renamed.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Array", "CanMessReceiveDataSetting", CanMessReceiveDataSetting)
        ' The transmit data count follows the receive data array with no increment between them.
        ' By this method's count every call in this section sees 37.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessTransmitDataNum)
        ' The second transmit data count is passed as "Byte" from a module variable, the same way
        ' as its receive counterpart, and it directly precedes the transmit data array.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Byte", "-", CanMessTransmitDataByteNum)
        ' This is the last field processed, with no trailing increment. Anything appended after it
        ' starts wherever this call leaves the index.
        ObjectProcess(myWay, myMessage, myMessageIndex, "Array", "CanMessTransmitDataSetting", CanMessTransmitDataSetting)

    End Sub

End Module
