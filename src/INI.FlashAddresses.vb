' Reads or writes a table of 16-bit offset addresses, four SRAM offsets and the CAN channel
' settings by passing each value to ObjectProcess against EcuFlashSetting, with myWay choosing the
' direction. UpdateFlashAddress shifts every offset that lies after a resized block, then writes
' the whole address table back by calling FlashAddress with OffsetFlashAddress. The offsets are
' shared module state. The order of the ObjectProcess calls in each routine fixes the order of the
' values in the settings, and the same sequence serves whichever direction myWay selects.
' Can_Setting packs each CAN channel's active flag and speed index into consecutive bytes.
Partial Module INI

#Region " Address Variabelen load Address (SREC) "
#End Region

#Region " SRAM Offsets "
#End Region


    ''' <summary>
    ''' Treats myAddress as the start of a block whose size changed by myOffset, and moves only the
    ''' blocks after it in the chain Input, Output, OutputPwr, AplObjects, Apl, CanSet, then the CAN
    ''' 1 to 4 receive and transmit message blocks. For example, when myAddress equals
    ''' OffsetAdrOutput and myOffset is 4, OffsetAdrOutputPwr and every later offset grow by 4,
    ''' while OffsetAdrInput and OffsetAdrOutput stay put. A negative myOffset moves them back.
    ''' </summary>
    Sub UpdateFlashAddress(ByVal myAddress As Integer, ByVal myOffset As Integer)
        ' The cases compare against the current offset values and are tried in order, so if two
        ' offsets hold the same value the earlier case wins. A value that matches none of the
        ' three cases shifts nothing, yet the table is still written below.
        Select Case myAddress
            Case OffsetAdrInput
                OffsetAdrOutput += myOffset
                OffsetAdrOutputPwr += myOffset
                OffsetAdrAplObjects += myOffset
                OffsetAdrApl += myOffset
                OffsetAdrCanSet += myOffset
                OffsetAdrMessRecCan1 += myOffset
                OffsetAdrMessTrmCan1 += myOffset
                OffsetAdrMessRecCan2 += myOffset
                OffsetAdrMessTrmCan2 += myOffset
                OffsetAdrMessRecCan3 += myOffset
                OffsetAdrMessTrmCan3 += myOffset
                OffsetAdrMessRecCan4 += myOffset
                OffsetAdrMessTrmCan4 += myOffset
            Case OffsetAdrOutput
                OffsetAdrOutputPwr += myOffset
                OffsetAdrAplObjects += myOffset
                OffsetAdrApl += myOffset
                OffsetAdrCanSet += myOffset
                OffsetAdrMessRecCan1 += myOffset
                OffsetAdrMessTrmCan1 += myOffset
                OffsetAdrMessRecCan2 += myOffset
                OffsetAdrMessTrmCan2 += myOffset
                OffsetAdrMessRecCan3 += myOffset
                OffsetAdrMessTrmCan3 += myOffset
                OffsetAdrMessRecCan4 += myOffset
                OffsetAdrMessTrmCan4 += myOffset
            Case OffsetAdrOutputPwr
                OffsetAdrAplObjects += myOffset
                OffsetAdrApl += myOffset
                OffsetAdrCanSet += myOffset
                OffsetAdrMessRecCan1 += myOffset
                OffsetAdrMessTrmCan1 += myOffset
                OffsetAdrMessRecCan2 += myOffset
                OffsetAdrMessTrmCan2 += myOffset
                OffsetAdrMessRecCan3 += myOffset
                OffsetAdrMessTrmCan3 += myOffset
                OffsetAdrMessRecCan4 += myOffset
                OffsetAdrMessTrmCan4 += myOffset
        End Select
        ' Writes the whole table whether or not anything was shifted, so after each call the
        ' stored addresses follow the in-memory ones.
        FlashAddress("Write", OffsetFlashAddress)
    End Sub

    ''' <summary>
    ''' Passes the same myOffset and format to every call, so where each value lands is left to
    ''' ObjectProcess. Because myOffset is ByVal, the caller's offset stays as passed. The list runs
    ''' from OffsetAdrWorkingSram through the CAN 4 transmit block. Adding, removing or reordering
    ''' an entry changes the layout for both reading and writing.
    ''' </summary>
    Sub FlashAddress(ByVal myWay As String, ByVal myOffset As Integer)
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrWorkingSram)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrInput)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrOutput)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrOutputPwr)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrAplObjects)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrApl)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrCanSet)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessRecCan1)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessTrmCan1)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessRecCan2)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessTrmCan2)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessRecCan3)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessTrmCan3)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessRecCan4)

        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      OffsetAdrMessTrmCan4)
    End Sub

    ''' <summary>
    ''' Unlike FlashAddress, myOffset is ByRef here, so any change ObjectProcess makes to it reaches
    ''' the caller. Handles the SRAM offsets for digital, 8-bit, 16-bit and 24-bit analog inputs,
    ''' each as a 16-bit whole number.
    ''' </summary>
    Sub SramOffsetAddress(ByVal myWay As String, _
                          ByRef myOffset As Integer)
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      SramOffsetAdrDigInput)
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      SramOffsetAdrAna8Input)
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      SramOffsetAdrAna16Input)
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "16bitValue", _
                      "DecPlaces_0", _
                      SramOffsetAdrAna24Input)
    End Sub

    ''' <summary>
    ''' Skips two bytes at the start, then gives each CAN channel two consecutive bytes: bit 7 of
    ''' the first holds the active checkbox and the second holds the speed combo box index. With
    ''' myOffset 100, CAN 1 uses 102 and 103, CAN 2 uses 104 and 105, CAN 3 uses 106 and 107, and
    ''' CAN 4 uses 108 and 109. Since myOffset is ByVal, the caller's value is left as passed.
    ''' </summary>
    Sub Can_Setting(ByVal myWay As String, _
                    ByVal myOffset As Integer)
        myOffset += 2
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "State", _
                      "bit_7", _
                      FRM_main.CBX_Tbc1_Can1_Can1_Active)

        ' Each field takes its own byte, so every call after the first is preceded by a one-byte
        ' step.
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "Index", _
                      "-", _
                      FRM_main.CMB_Tbc1_Can1_Can1_Speed)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "State", _
                      "bit_7", _
                      FRM_main.CBX_Tbc1_Can1_Can2_Active)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "Index", _
                      "-", _
                      FRM_main.CMB_Tbc1_Can1_Can2_Speed)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "State", _
                      "bit_7", _
                      FRM_main.CBX_Tbc1_Can1_Can3_Active)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "Index", _
                      "-", _
                      FRM_main.CMB_Tbc1_Can1_Can3_Speed)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "State", _
                      "bit_7", _
                      FRM_main.CBX_Tbc1_Can1_Can4_Active)
        myOffset += 1
        ObjectProcess(myWay, _
                      EcuFlashSetting, _
                      myOffset, _
                      "Index", _
                      "-", _
                      FRM_main.CMB_Tbc1_Can1_Can4_Speed)
    End Sub

End Module
