Partial Module WriteRead_ECU


    Public Sub EcuObjects_B(myWay As String)
        'Selection of the MCU page structure variable.
        Dim MyVar As Array = ReadMCU_B
        'selection of the load start address.
        Dim index As Integer = 1

        'When the procedure makes a Write, the write page structure is used and cleared first.
        If myWay Is "Write" Then
            MyVar = WriteMCU_B
            'Clear the write page structure.
            Array.Clear(MyVar, 0, MyVar.Length)
        End If

        'AWD_Tbc1_Setup_BurnOutMode_Active.- Active/Disable burn out mode. When the FSM is powered on and the brake pedal is pushed.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Awd_Tbc1_Setup_BurnOutMode_Active)
        'AWD_Tbc1_Setup1_InputPullup_brakeWarning.- Active/Disable brake warning input.Pull-up enable register.0=input has no pull-up resistor. 1=input has a pull-up resistor.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin12)
        'AWD_Tbc1_Setup1_InputPullup_FrontAxisSlip.- Front axis slip input. Pull-up enable register.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin15)
        'AWD_Tbc1_Setup1_InputPullup_RearAxisSlip.- Rear axis slip input. Pull-up enable register
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin18)
        'AWD_Tbc1_Setup1_InputPullup_Enable_RearAxisSlip.- Enable rear axis slip input. Pull-up enable register
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin19)
        'AWD_Tbc1_Setup1_InputPullup_LimpModeOn.- To force the vehicle to go to Limp Mode. This status is saved on Flash Memory. Pull-up enable register
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_5", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin21)
        'AWD_Tbc1_Setup1_InputPullup_HoldOutput.- Input to hold output mode. Pull-up enable register
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin23)
        'AWD_Tbc1_Setup1_InputPullup_LockButton.- Input to lock outputs. Pull-up enable register
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin25)
        index += 1
        'AWD_Tbc1_Setup1_InputDataConv_Enable_HandBrake.- Enable Hand Brake input mode.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_HandBrake.- Reverse Hand Brake input level.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_HandBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_FootBrake.- Enable Foot Brake input mode.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_FootBrake.- Reverse Foot Brake input level.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_FootBrake)
        '''''''bit_4
        'AWD_Tbc1_Setup1_LimpMode_AllMaps.- It chooses if only one map is affected by the Limp Mode parameters or if they are applied without any limitation. 0= Only one Map reduces the output to x%. 1= All the Maps reduce the output to x%.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_5", FRM_main.CBX_Tbc1_Setup1_AWD_LimpMode_AllMaps)
        'AWD_Tbc1_Setup1_OutputData_Can_ParkBrakeToAwdTestingMode.- Set to 1, the vehicle goes back to AWD case.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_ParkBrakeToAwdTestingMode)
        'AWD_Tbc1_Setup1_OutputData_Can_LimpModeToAwdTestingMode.- Set to 1, the vehicle goes back to AWD case.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpModeToAwdTestingMode)
        index += 1
        'AWD_Tbc1_Setup1_InputPullup_InputBrakeTemp.- Input temperature for clutch compensation.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin39)
        'AWD_Tbc1_Setup1_InputPullup_Pin40.- Pull-up enable register.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin40)
        'AWD_Tbc1_Setup1_InputPullup_CurrentFeedback.- Input current feedback for clutch torque control
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin41)
        'AWD_Tbc1_Setup1_InputPullup_Charge Pump.- Input for charge pump.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputPullup_Pin42)
        index += 1
        'AWD_Tbc1_Setup1_PowerModulation_CoilPowerMaps.- Selection power level of all the Maps (coil power management).
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerMaps)
        'AWD_Tbc1_Setup1_PowerModulation_CoilPowerStart.- Selection power level when the coil is on OFF time (coil power management).
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_PowerModulation_CoilPowerStart)
        'AWD_Tbc1_Setup_BurnOutMode_Time.- Time for burn out mode in order to clean the contacts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Awd_Tbc1_Setup_BurnOutMode_Time)
        'AWD_Tbc1_Appl1_MonitorView_MonFreqRefresh.- Monitor Frequency Refresh
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Appl1_AWD_MonitorView_MonFreqRefresh)
        'AWD_Tbc1_Appl1_PortConn_EcuReconnect.- Enable the auto reconnection system.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Appl1_AWD_PortConn_EcuReconnect)
        index += 2
        'AWD_Tbc1_Setup1_LimpMode_MaxClutchTemp.- Maximum gearbox oil temperature allowed. When this temperature is reached the system goes to limp mode.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_LimpMode_MaxClutchTemp)
        'AWD_Tbc1_Setup1_LimpMode_MinRestartTemp.- Minimum oil temperature allowed for the vehicle restart. If temperature is lower the vehicle keeps going on limp mode even after a power cycle.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_LimpMode_MinRestartTemp)
        'AWD_Tbc1_Setup1_Testing_Test1.- Only for testing.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_Testing_Test1)
        'AWD_Tbc1_Setup1_Testing_Test2.- Only for testing.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_Testing_Test2)
        'AWD_Tbc1_Setup1_Testing_Test3.- Only for testing.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_Testing_Test3)
        'AWD_Tbc1_Setup_UserName.- USER NAME.
        FUN.ObjectProcess(myWay, MyVar, index, "Array", "EcuUserName", DEF_AWD.EcuUserName)
        'AWD_Tbc1_Setup1_FirmwareSelection.- Firmware Selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_FirmwareSelection)

        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_MapSelector *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_MapSelector.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_MapSelector.- '- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_MapSelector)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_MapSelector.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_MapSelector.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_MapSelector.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_MapSelector.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_MapSelector)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_Tps *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_Tps.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_Tps.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_Tps)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_Tps.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_Tps.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_Tps.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_Tps.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_Tps)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_BrakePower *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_BrakePower.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_BrakePower.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_BrakePower)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_BrakePower.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_BrakePower.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_BrakePower.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_BrakePower.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_BrakePower)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_ClutchTemp *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_ClutchTemp.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_ClutchTemp.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_ClutchTemp)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_ClutchTemp.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_ClutchTemp.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_ClutchTemp.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_ClutchTemp.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_ClutchTemp)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_GLong *****
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_GLong.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_GLong.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLong)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_GLong.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_GLong.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_GLong.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_GLong.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLong)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_GLat *****
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_GLat.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_GLat.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_GLat)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_GLat.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_GLat.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_GLat.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_GLat.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_GLat)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_StAngle *****
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_StAngle.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_StAngle.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_StAngle)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_StAngle.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_StAngle.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_StAngle.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_StAngle.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_StAngle)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFL *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_SpeedFL.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_SpeedFL.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFL)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_SpeedFL.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_SpeedFL.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_SpeedFL.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_SpeedFL.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFL)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFR *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_SpeedFR.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_SpeedFR.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedFR)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_SpeedFR.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_SpeedFR.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_SpeedFR.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_SpeedFR.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedFR)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRL *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_SpeedRL.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_SpeedRL.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRL)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_SpeedRL.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_SpeedRL.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_SpeedRL.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_SpeedRL.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRL)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRR *****/
        'AWD_Tbc1_Setup1_InputDataConv_OffsetFirst_SpeedRR.- Change of order of the opetaors.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_OffsetFirst_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Reverse_SpeedRR.- The input data will be the maximum minus the messure (when reverse enable).
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Reverse_SpeedRR)
        '''''''bit_5
        'AWD_Tbc1_Setup1_InputDataConv_Type_SpeedRR.- Data type.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Type_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Multip_SpeedRR.- Multiply variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Multip_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Divider_SpeedRR.- Dividing variable to modify the scale of the variable list.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Divider_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Offset_SpeedRR.- Offset (added on the algorithm).
        FUN.ObjectProcess(myWay, MyVar, index, "Int16", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Offset_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_MapSelector.- Enable Map Selector Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_Tps.- Enable Tps Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_BrakePower.- Enable Power Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_ClutchTemp.- Enable Clutch Temp Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_Glong.- Enable Glong Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glong)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_Glat.- Enable Glat Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_5", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_Glat)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_StAngle.- Enable Steering Angle Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_SpeedFL.- Enable Speed Front Left Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFL)
        index += 1
        'AWD_Tbc1_Setup1_InputDataConv_Enable_SpeedFR.- Enable Speed Front Right Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_SpeedRL.- Enable Speed Rear Left Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_SpeedRR.- Enable Speed Rear Right Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_FootBrake.- Enable Foot Brake Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_FootBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Enable_HandBrake.- Enable Hand Brake Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Enable_HandBrake)
        '//bit_5
        '//bit_6
        '//bit_7
        index += 1
        '/******* AWD_Tbc1_Setup1_InputDataConv_Can_MapSelector *****/
        'AWD_Tbc1_Setup1_InputDataConv_Can_MapSelector.- Can Map Selector Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Can_Tps.- Can Tps Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Can_BrakePower.- Can Power Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Can_ClutchTemp.- Can Clutch Temp Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Can_GLong.- Can Glong Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Can_GLat.- Can Glat Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_5", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Can_StAngle.- Can Steering Angle Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Can_SpeedFL.- Can Speed Front Left Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFL)
        index += 1
        'AWD_Tbc1_Setup1_InputDataConv_Can_SpeedFR.- Can Speed Front Right Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Can_SpeedRL.- Can Speed Rear Left Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Can_SpeedRR.- Can Speed Rear Right Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Can_FootBrake.- Can Foot Brake Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_FootBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Can_HandBrake.- Can Hand Brake Input data.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_InputDataConv_Can_HandBrake)
        '//bit_5
        '//bit_6
        '//bit_7
        index += 1
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_MapSelector *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_MapSelector.- Map Selector message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Start_MapSelector.- Map Selector start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_MapSelector)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_MapSelector.- Map Selector stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_MapSelector)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_Tps *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_Tps.- Tps message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Start_Tps.- Tps start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_Tps)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_Tps.- Tps stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_Tps)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_BrakePower *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_BrakePower.- Power message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Start_BrakePower.- Power start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_BrakePower)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_BrakePower.- Power stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_BrakePower)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_ClutchTemp *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_ClutchTemp.- Clutch Temp message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Start_ClutchTemp.- Clutch Temp start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_ClutchTemp)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_ClutchTemp.- Clutch Temp stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_ClutchTemp)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_GLong *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_GLong.- Glong message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Start_GLong.- Glong start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLong)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_GLong.- Glong stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLong)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_GLat *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_GLat.- Glat message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Start_GLat.- Glat start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_GLat)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_GLalt.- Glat stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_GLalt)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_StAngle *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_StAngle.- Steering Angle message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Start_StAngle.- Steering Angle start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_StAngle)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_StAngle.- Steering Angle stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_StAngle)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFL *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFL.- Speed Front Left message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Start_SpeedFL.- Speed Front Left start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFL)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_SpeedFL.- Speed Front Left stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFL)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFR *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedFR.- Speed Front Right message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Start_SpeedFR.- Speed Front Right start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedFR)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_SpeedFR.- Speed Front Right stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedFR)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRL *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRL.- Speed Rear Left message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Start_SpeedRL.- Speed Rear Left start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRL)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_SpeedRL.- Speed Rear Left stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRL)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRR *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_SpeedRR.- Speed Rear Right message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Start_SpeedRR.- Speed Rear Right start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_SpeedRR)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_SpeedRR.- Speed Rear Right stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_SpeedRR)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_FootBrake *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_FootBrake.- Foot Brake message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_FootBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Start_FootBrake.- Foot Brake start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_FootBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_FootBrake.- Foot Brake stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_FootBrake)
        '/******* AWD_Tbc1_Setup1_InputDataConv_Mess_HandBrake *****/
        'AWD_Tbc1_Setup1_InputDataConv_Mess_HandBrake.- Hand Brake message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_InputDataConv_Mess_HandBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Start_HandBrake.- Hand Brake start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Start_HandBrake)
        'AWD_Tbc1_Setup1_InputDataConv_Stop_HandBrake.- Hand Brake stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_InputDataConv_Stop_HandBrake)
        ''''**************************************************************************'/
        'AWD_Tbc1_Can1_Can1_Active.- Only when CAN1 comunication is active.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_Can1_Active)
        index += 1
        'AWD_Tbc1_Can1_Can1_Speed.- Can1 Baud rate. Used to set the CAN1 speed baud rate (Kbits/second).
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_Can1_Speed)
        '''''''4_bit
        'AWD_Tbc1_Can1_Can2_Active.- Only when CAN2 comunication is active.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_Can2_Active)
        index += 1
        'AWD_Tbc1_Can1_Can2_Speed.- Can2 Baud rate. Used to set the CAN2 speed baud rate (Kbits/second).
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_Can2_Speed)
        ''''**************************************************************************
        'AWD_Tbc1_Can1_MemReceiveMess_Can_00.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_00)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_00.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_00)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_00.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_00)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_00.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_00)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_00.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_00)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_00.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_00)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_01.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_01)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_01.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_01)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_01.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_01)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_01.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_01)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_01.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_01)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_01.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_01)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_02.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_02)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_02.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_02)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_02.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_02)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_02.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_02)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_02.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_02)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_02.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_02)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_03.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_03)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_03.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_03)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_03.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_03)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_03.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_03)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_03.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_03)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_03.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_03)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_04.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_04)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_04.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_04)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_04.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_04)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_04.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_04)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_04.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_04)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_04.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_04)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_05.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_05)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_05.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_05)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_05.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_05)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_05.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_05)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_05.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_05)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_05.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_05)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_06.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_06)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_06.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_06)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_06.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_06)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_06.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_06)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_06.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_06)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_06.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_06)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_07.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_07)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_07.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_07)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_07.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_07)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_07.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_07)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_07.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_07)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_07.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_07)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_08.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_08)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_08.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_08)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_08.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_08)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_08.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_08)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_08.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_08)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_08.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_08)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_09.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_09)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_09.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_09)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_09.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_09)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_09.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_09)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_09.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_09)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_09.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_09)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_10.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_10)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_10.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_10)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_10.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_10)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_10.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_10)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_10.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_10)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_10.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_10)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_11.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_11)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_11.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_11)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_11.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_11)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_11.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_11)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_11.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_11)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_11.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_11)
        'AWD_Tbc1_Can1_MemReceiveMess_Can_12.- Select which CAN bus (1 or 2) will be used to receive the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Can_12)
        'AWD_Tbc1_Can1_MemReceiveMess_Active_12.- This is the memory compartment where you set up your receiving information from other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Active_12)
        '''''''6_bit
        '''''''5_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Ext_12.- Enable the Extend Frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemReceiveMess_Ext_12)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemReceiveMess_Length_12.- Message length.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemReceiveMess_Length_12)
        'AWD_Tbc1_Can1_MemReceiveMess_ID_12.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemReceiveMess_ID_12)
        'AWD_Tbc1_Can1_MemReceiveMess_Timeout_12.- Value Timeout.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_2", FRM_main.NUD_Tbc1_Can1_MemReceiveMess_Timeout_12)
        'AWD_Tbc1_Can1_MemTransmitMess_Can_00.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_00)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_00.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_00)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_00.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_00)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_00.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_00)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_00.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_00)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_00.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_00)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_00.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_00)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_00.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_00)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_01.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_01)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_01.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_01)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_01.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_01)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_01.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_01)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_01.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_01)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_01.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_01)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_01.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_01)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_01.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_01)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_02.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_02)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_02.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_02)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_02.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_02)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_02.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_02)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_02.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_02)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_02.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_02)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_02.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_02)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_02.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_02)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_03.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_03)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_03.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_03)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_03.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_03)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_03.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_03)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_03.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_03)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_03.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_03)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_03.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_03)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_03.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_03)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_04.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_04)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_04.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_04)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_04.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_04)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_04.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_04)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_04.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_04)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_04.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_04)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_04.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_04)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_04.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_04)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_05.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_05)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_05.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_05)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_05.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_05)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_05.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_05)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_05.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_05)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_05.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_05)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_05.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_05)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_05.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_05)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_06.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_06)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_06.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_06)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_06.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_06)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_06.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_06)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_06.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_06)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_06.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_06)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_06.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_06)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_06.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_06)
        '''''''7_Byte
        '''''''6_Byte
        '''''''5_Byte
        '''''''4_Byte
        '''''''3_Byte
        '''''''2_Byte
        '''''''1_Byte
        '''''''0_Byte
        '/******************************************************************************/
        'AWD_Tbc1_Can1_MemTransmitMess_Can_07.- Select which CAN bus (1 or 2) will be used to extract the CAN message.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Can_07)
        'AWD_Tbc1_Can1_MemTransmitMess_Active_07.- This is the memory compartment where you set up your information that will be sent to other modules.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Active_07)
        'AWD_Tbc1_Can1_MemTransmitMess_Delay_07.- Enable to delay the transmissions of these messages for approximately 1/2 second after the CPU receives a signal that cranking has stopped.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Delay_07)
        '''''''5_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Ext_07.- Enable the extended frame.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Can1_MemTransmitMess_Ext_07)
        '''''''4_bit
        '''''''3to0_bit
        'AWD_Tbc1_Can1_MemTransmitMess_Length_07.- The message length of this information.
        FUN.ObjectProcess(myWay, MyVar, index, "LowNibbleIndex", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Length_07)
        'AWD_Tbc1_Can1_MemTransmitMess_ID_07.- ID message.
        FUN.ObjectProcess(myWay, MyVar, index, "32bitHex", "-", FRM_main.TXB_Tbc1_Can1_MemTransmitMess_ID_07)
        'AWD_Tbc1_Can1_MemTransmitMess_RepeatTime_07.- Select the frequency on how often messages are transmitted.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_1", FRM_main.NUD_Main_Tbc1_Can_TransmitMess_RepeatTime_07)
        'AWD_Tbc1_Can1_MemTransmitMess_Freq_07.- Repetition frequency.
        FUN.ObjectProcess(myWay, MyVar, index, "IndexFreq", "-", FRM_main.CMB_Tbc1_Can1_MemTransmitMess_Freq_07)
        ''''**************************************************************************'/
        'AWD_Tbc1_Setup1_OutputData_Can_Lock.- CAN Lock message.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_0", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_Lock)
        'AWD_Tbc1_Setup1_OutputData_Can_PowerOnMaps.- PowerOn Maps.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_1", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_PowerOnMaps)
        'AWD_Tbc1_Setup1_OutputData_Can_CoilCurrent.- Coil current.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_2", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_CoilCurrent)
        'AWD_Tbc1_Setup1_OutputData_Can_MapSelection.- Map Selection.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_3", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_MapSelection)
        'AWD_Tbc1_Setup1_OutputData_Can_ClutchTemp.- Clutch temperature.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_4", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_ClutchTemp)
        'AWD_Tbc1_Setup1_OutputData_Can_FrontAxisSlip.- Front axis slip.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_5", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_FrontAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Can_RearAxisSlip.- Rear axis slip.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_6", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_RearAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Can_LimpMode.- Limp mode.
        FUN.ObjectProcess(myWay, MyVar, index, "State", "bit_7", FRM_main.CBX_Tbc1_Setup1_AWD_OutputData_Can_LimpMode)
        index += 4
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_Lock *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_Lock.- Lock message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_Lock)
        'AWD_Tbc1_Setup1_OutputData_Start_Lock.- Lock start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_Lock)
        'AWD_Tbc1_Setup1_OutputData_Stop_Lock.- Lock stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_Lock)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_PowerOnMaps *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_PowerOnMaps.- PowerOnMaps message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_PowerOnMaps)
        'AWD_Tbc1_Setup1_OutputData_Start_PowerOnMaps.- PowerOnMaps start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_PowerOnMaps)
        'AWD_Tbc1_Setup1_OutputData_Stop_PowerOnMaps.- PowerOnMaps stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_PowerOnMaps)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_CoilCurrent *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_CoilCurrent.- CoilCurrent message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_CoilCurrent)
        'AWD_Tbc1_Setup1_OutputData_Start_CoilCurrent.- CoilCurrent start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_CoilCurrent)
        'AWD_Tbc1_Setup1_OutputData_Stop_CoilCurrent.- CoilCurrent stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_CoilCurrent)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_MapSelection *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_MapSelection.- MapSelection message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_MapSelection)
        'AWD_Tbc1_Setup1_OutputData_Start_MapSelection.- MapSelection start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_MapSelection)
        'AWD_Tbc1_Setup1_OutputData_Stop_MapSelection.- MapSelection stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_MapSelection)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_ClutchTemp *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_ClutchTemp.- ClutchTemp message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_ClutchTemp)
        'AWD_Tbc1_Setup1_OutputData_Start_ClutchTemp.- ClutchTemp start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_ClutchTemp)
        'AWD_Tbc1_Setup1_OutputData_Stop_ClutchTemp.- ClutchTemp stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_ClutchTemp)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_FrontAxisSlip *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_FrontAxisSlip.- FrontAxisSlip message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_FrontAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Start_FrontAxisSlip.- FrontAxisSlip start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_FrontAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Stop_FrontAxisSlip.- FrontAxisSlip stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_FrontAxisSlip)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_RearAxisSlip *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_RearAxisSlip.- RearAxisSlip message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_RearAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Start_RearAxisSlip.- RearAxisSlip start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_RearAxisSlip)
        'AWD_Tbc1_Setup1_OutputData_Stop_RearAxisSlip.- RearAxisSlip stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_RearAxisSlip)
        '/******* AWD_Tbc1_Setup1_OutputData_Mess_LimpMode *****/
        'AWD_Tbc1_Setup1_OutputData_Mess_LimpMode.- LimpMode message selection.
        FUN.ObjectProcess(myWay, MyVar, index, "Index", "-", FRM_main.CMB_Tbc1_Setup1_AWD_OutputData_Mess_LimpMode)
        'AWD_Tbc1_Setup1_OutputData_Start_LimpMode.- LimpMode start time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Start_LimpMode)
        'AWD_Tbc1_Setup1_OutputData_Stop_LimpMode.- LimpMode stop time for filtering on volts.
        FUN.ObjectProcess(myWay, MyVar, index, "UInt08", "DecPlaces_0", FRM_main.NUD_Tbc1_Setup1_AWD_OutputData_Stop_LimpMode)
    End Sub

End Module
