''' <summary>
''' The player record in the decrypted temp file, read and written at fixed byte offsets, and the
''' controls of the running form (Form1's default instance) that show it.
''' This layout is the project's own (the game's real one is not at hand). Offsets, decimal:
'''   0       player name, 46 bytes, UTF-8, zero-padded
'''   46      shirt name, 18 bytes, UTF-8, zero-padded
'''   64-77   positions, one byte each (1 = can play there, 0 = not): GK, SWP, CB, RB, LB, DMF, CMF,
'''           RMF, LMF, AMF, LWF, RWF, SS, CF
'''   80-102  the 23 ratings, one byte each, in the order of the Offsets_* below; a byte above 99
'''           carries an extra 128 (227 shows as 99)
'''   103     height, in centimetres less 148
''' </summary>
Module Player
    Private tempfilename As String = "Data\temp\file.tmp"

    Private Const Offsets_GRL_PlayerName As Integer = 0
    Private Const Offsets_GRL_ShirtName As Integer = 46
    Private Const Offsets_POS_GK As Integer = 64
    Private Const Offsets_TEC_Attack As Integer = 80
    Public Const Offsets_TEC_Defence As Integer = 81
    Public Const Offsets_TEC_HeaderAcc As Integer = 82
    Public Const Offsets_TEC_DribbleAcc As Integer = 83
    Public Const Offsets_TEC_ShortPassAcc As Integer = 84
    Public Const Offsets_TEC_ShortPassSpd As Integer = 85
    Public Const Offsets_TEC_LongPassAcc As Integer = 86
    Public Const Offsets_TEC_LongPassSpd As Integer = 87
    Public Const Offsets_TEC_ShotAcc As Integer = 88
    Public Const Offsets_TEC_PlaceKicking As Integer = 89
    Public Const Offsets_TEC_Swerve As Integer = 90
    Public Const Offsets_TEC_BallControl As Integer = 91
    Public Const Offsets_TEC_GKSkills As Integer = 92
    Public Const Offsets_SPD_Response As Integer = 93
    Public Const Offsets_SPD_Expower As Integer = 94
    Public Const Offsets_SPD_DribbleSpeed As Integer = 95
    Public Const Offsets_SPD_TopSpeed As Integer = 96
    Public Const Offsets_PWR_BodyBalance As Integer = 97
    Public Const Offsets_PWR_Stamina As Integer = 98
    Public Const Offsets_PWR_KickingPower As Integer = 99
    Public Const Offsets_PWR_Jump As Integer = 100
    Public Const Offsets_STR_Tenacity As Integer = 101
    Public Const Offsets_STR_TeamWork As Integer = 102
    Public Const Offsets_GRL_Height As Integer = 103

    Public Function GetPlayerName() As String
        Return ReadText(Offsets_GRL_PlayerName, 46)
    End Function

    Public Function GetShirtName() As String
        Return ReadText(Offsets_GRL_ShirtName, 18)
    End Function

    ''' <summary>The Attack byte as stored; OpenFile takes the extra 128 off itself.</summary>
    Public Function GetTec_Attack() As Byte
        Return IO.File.ReadAllBytes(tempfilename)(Offsets_TEC_Attack)
    End Function

    Public Sub Save_Normal()
        Save(False)
    End Sub

    ''' <summary>What Save_Normal writes, and the positions that Set Max has ticked.</summary>
    Public Sub Save_Max()
        Save(True)
    End Sub

    ''' <summary>The next save takes the Save_Max path; Form1_Load sets it back to 0.</summary>
    Public Sub SetMax()
        My.Settings.SaveType = 1
    End Sub

    ''' <summary>The field's text up to its first zero byte.</summary>
    Private Function ReadText(ByVal offset As Integer, ByVal length As Integer) As String
        Dim bytes() As Byte = IO.File.ReadAllBytes(tempfilename)
        Dim zero As Integer = Array.IndexOf(bytes, CByte(0), offset, length)
        If zero >= 0 Then length = zero - offset
        Return Text.Encoding.UTF8.GetString(bytes, offset, length)
    End Function

    ''' <summary>
    ''' Writes the ratings and the height, and the positions when asked, into the temp file. The
    ''' name boxes are read-only and are not written.
    ''' </summary>
    Private Sub Save(ByVal positions As Boolean)
        Dim bytes() As Byte = IO.File.ReadAllBytes(tempfilename)
        With Form1
            Dim ratings As New Dictionary(Of Integer, NumericUpDown) From {
                {Offsets_TEC_Attack, .NumericUpDown_TEC_Attack}, {Offsets_TEC_Defence, .NumericUpDown_TEC_Defence},
                {Offsets_TEC_HeaderAcc, .NumericUpDown_TEC_HeaderAcc}, {Offsets_TEC_DribbleAcc, .NumericUpDown_TEC_DribbleAcc},
                {Offsets_TEC_ShortPassAcc, .NumericUpDown_TEC_ShortPassAcc}, {Offsets_TEC_ShortPassSpd, .NumericUpDown_TEC_ShortPassSpd},
                {Offsets_TEC_LongPassAcc, .NumericUpDown_TEC_LongPassAcc}, {Offsets_TEC_LongPassSpd, .NumericUpDown_TEC_LongPassSpd},
                {Offsets_TEC_ShotAcc, .NumericUpDown_TEC_ShotAcc}, {Offsets_TEC_PlaceKicking, .NumericUpDown_TEC_PlaceKicking},
                {Offsets_TEC_Swerve, .NumericUpDown_TEC_Swerve}, {Offsets_TEC_BallControl, .NumericUpDown_TEC_BallCtrl},
                {Offsets_TEC_GKSkills, .NumericUpDown_TEC_GKSkills}, {Offsets_SPD_Response, .NumericUpDown_SPD_Respons},
                {Offsets_SPD_Expower, .NumericUpDown_SPD_ExPower}, {Offsets_SPD_DribbleSpeed, .NumericUpDown_SPD_DribbleSpd},
                {Offsets_SPD_TopSpeed, .NumericUpDown_SPD_TopSpd}, {Offsets_PWR_BodyBalance, .NumericUpDown_PWR_BodyBalance},
                {Offsets_PWR_Stamina, .NumericUpDown_PWR_Stamina}, {Offsets_PWR_KickingPower, .NumericUpDown_PWR_ShotPower},
                {Offsets_PWR_Jump, .NumericUpDown_PWR_Jump}, {Offsets_STR_Tenacity, .NumericUpDown_STR_Tenacity},
                {Offsets_STR_TeamWork, .NumericUpDown_STR_TeamWork}}
            For Each rating In ratings
                ' Keeps the extra 128 that the byte already carries, by the rule OpenFile reads it.
                bytes(rating.Key) = CByte(rating.Value.Value + If(bytes(rating.Key) > 99, 128, 0))
            Next
            bytes(Offsets_GRL_Height) = CByte(.NumericUpDown_GRL_Height.Value - 148)
            If positions Then
                Dim boxes() As CheckBox = {.CheckBox_POS_GK, .CheckBox_POS_SWP, .CheckBox_POS_CB, .CheckBox_POS_RB,
                    .CheckBox_POS_LB, .CheckBox_POS_DMF, .CheckBox_POS_CMF, .CheckBox_POS_RMF, .CheckBox_POS_LMF,
                    .CheckBox_POS_AMF, .CheckBox_POS_LWF, .CheckBox_POS_RWF, .CheckBox_POS_SS, .CheckBox_POS_CF}
                For i As Integer = 0 To boxes.Length - 1
                    bytes(Offsets_POS_GK + i) = CByte(If(boxes(i).Checked, 1, 0))
                Next
            End If
        End With
        IO.File.WriteAllBytes(tempfilename, bytes)
    End Sub
End Module
