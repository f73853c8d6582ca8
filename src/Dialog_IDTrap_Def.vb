''' <summary>
''' Stores the ID trap dialog's screen X and Y location as shared public integers.
''' </summary>
Module Dialog_IDTrap_Def

#Region "後期データ(561)ECU制御オブジェクト"

#Region "■D-126-5_IDトラップ"
    '-----STMP(1)-----'
    Public Dialog_IDTrap_LocationX As Integer
    Public Dialog_IDTrap_LocationY As Integer
#End Region

#End Region


End Module
