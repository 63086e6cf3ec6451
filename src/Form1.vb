' Edits player stats stored in a binary file. Opening copies the chosen file into a scratch path
' under Data\temp, decrypting it first with a native routine when the encrypted menu is used.
' OpenFile then fills the form's controls by seeking to offsets that the Player class supplies.
' Saving hands off to Player through SaveFile, then copies the scratch file back over the path
' kept in My.Settings.opnedfile, re-encrypting it on the encrypted path. Both save handlers read
' tempfilename and the remembered path, so an open handler has to run first. Nothing records which
' way a file was opened, so the save menu chosen decides whether encryption is applied.
Imports System.IO
Imports System.Runtime.InteropServices
Public Class Form1
    ''' <summary>
    ''' This is the scratch copy that every open and save works on. The path is relative, like the
    ''' Data\temp and Data\dll paths, so it resolves against the process's current directory.
    ''' </summary>
    Dim tempfilename As String = "Data\temp\file.tmp"
    ''' <summary>
    ''' These are native routines that transform a buffer of the given length. Callers write out the
    ''' same array afterwards, so they rely on the routine changing it in place. The Cdecl calling
    ''' convention has to match the export.
    ''' </summary>
    <DllImport("Data\dll\decrypt.dll", EntryPoint:="_encrypt", CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Sub _encrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub
    ''' <summary>
    ''' This is the counterpart of _encrypt. The open handler applies it to the raw file before any
    ''' stat is read, so Player's offsets are looked up in decrypted data.
    ''' </summary>
    <DllImport("Data\dll\decrypt.dll", EntryPoint:="_decrypt", CallingConvention:=CallingConvention.Cdecl)> _
    Public Shared Sub _decrypt(ByVal buf() As Byte, ByVal length As Integer)
    End Sub


    'Files -> Open Encrypted BAL file
    Private Sub OpenBALFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenBALFileToolStripMenuItem.Click
        Dim open As OpenFileDialog = New OpenFileDialog
        open.Filter = "bin|*.bin|AllFiles|*.*"
        If open.ShowDialog() = DialogResult.OK Then 'If the user select a file and press OK button.
            Dim sfilename As String = open.FileName()
            ' The path is remembered in settings so that saving writes back to the file the user
            ' picked rather than to the scratch copy.
            My.Settings.opnedfile = sfilename
            If IO.Directory.Exists("Data\temp\") Then 'If folder exist then we delete it with all its files ( This line is important since we usually work on full empty folder )
                IO.Directory.Delete("Data\temp\", True)
            End If
            IO.Directory.CreateDirectory("Data\temp\") 'Create directory 'Data\temp'
            ' The next lines replace this copy with decrypted bytes, and the decryption reads the
            ' source file rather than the copy.
            IO.File.Copy(sfilename, tempfilename, True) 'Copy the file to the destination file so that we can work the file from this point with tempfilename.
            Dim bytes() As Byte = IO.File.ReadAllBytes(sfilename) 'Read the file into byte coding for Decryption process.
            ' The whole file length is passed, so the entire content is decrypted in one call.
            _decrypt(bytes, bytes.Length)
            IO.File.WriteAllBytes(tempfilename, bytes) 'To write the Desrypted content into target file.
            ' OpenFile reads the decrypted scratch file, never the user's original.
            OpenFile(tempfilename)
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the opened data. Name, shirt name and attack come through Player, while
    ''' each other stat is a single byte read at a Player offset in filename.
    ''' </summary>
    Sub OpenFile(ByVal filename As String)
        'load general settings
        TextBox_GRL_PlayerName.Text = Player.GetPlayerName
        TextBox_GRL_ShirtName.Text = Player.GetShirtName
        Dim sTec_Attack As Byte = Player.GetTec_Attack
        ' A stat byte above 99 is taken to carry 128 on top of the value, so 227 shows as 99. A
        ' byte from 100 to 127 comes out negative, between -28 and -1.
        If sTec_Attack > 99 Then
            NumericUpDown_TEC_Attack.Value = sTec_Attack - 128
        Else : NumericUpDown_TEC_Attack.Value = sTec_Attack
        End If
        'load 99+ stats
        Dim brs As New BinaryReader(System.IO.File.OpenRead(filename)) 'Start reading stats from the file
        ' Every stat below follows the same pattern: seek to an absolute offset from the start,
        ' read one byte, then strip the 128 as above.
        Try
            'Read Techinque Attributes
            brs.BaseStream.Seek(Player.Offsets_TEC_Defence, SeekOrigin.Begin)
            Dim Tec_Defence As Byte = brs.ReadByte
            If Tec_Defence > 99 Then
                NumericUpDown_TEC_Defence.Value = Tec_Defence - 128
            Else : NumericUpDown_TEC_Defence.Value = Tec_Defence
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_HeaderAcc, SeekOrigin.Begin)
            Dim Tec_HeadAcc As Byte = brs.ReadByte
            If Tec_HeadAcc > 99 Then
                NumericUpDown_TEC_HeaderAcc.Value = Tec_HeadAcc - 128
            Else : NumericUpDown_TEC_HeaderAcc.Value = Tec_HeadAcc
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_DribbleAcc, SeekOrigin.Begin)
            Dim Tec_DriAcc As Byte = brs.ReadByte
            If Tec_DriAcc > 99 Then
                NumericUpDown_TEC_DribbleAcc.Value = Tec_DriAcc - 128
            Else : NumericUpDown_TEC_DribbleAcc.Value = Tec_DriAcc
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_ShortPassAcc, SeekOrigin.Begin)
            Dim Tec_ShortPassAcc As Byte = brs.ReadByte
            If Tec_ShortPassAcc > 99 Then
                NumericUpDown_TEC_ShortPassAcc.Value = Tec_ShortPassAcc - 128
            Else : NumericUpDown_TEC_ShortPassAcc.Value = Tec_ShortPassAcc
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_ShortPassSpd, SeekOrigin.Begin)
            Dim Tec_ShortPassSpd As Byte = brs.ReadByte
            If Tec_ShortPassSpd > 99 Then
                NumericUpDown_TEC_ShortPassSpd.Value = Tec_ShortPassSpd - 128
            Else : NumericUpDown_TEC_ShortPassSpd.Value = Tec_ShortPassSpd
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_LongPassAcc, SeekOrigin.Begin)
            Dim Tec_LongPassAcc As Byte = brs.ReadByte
            If Tec_LongPassAcc > 99 Then
                NumericUpDown_TEC_LongPassAcc.Value = Tec_LongPassAcc - 128
            Else : NumericUpDown_TEC_LongPassAcc.Value = Tec_LongPassAcc
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_LongPassSpd, SeekOrigin.Begin)
            Dim Tec_LongPassSpd As Byte = brs.ReadByte
            If Tec_LongPassSpd > 99 Then
                NumericUpDown_TEC_LongPassSpd.Value = Tec_LongPassSpd - 128
            Else : NumericUpDown_TEC_LongPassSpd.Value = Tec_LongPassSpd
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_ShotAcc, SeekOrigin.Begin)
            Dim Tec_ShotAcc As Byte = brs.ReadByte
            If Tec_ShotAcc > 99 Then
                NumericUpDown_TEC_ShotAcc.Value = Tec_ShotAcc - 128
            Else : NumericUpDown_TEC_ShotAcc.Value = Tec_ShotAcc
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_PlaceKicking, SeekOrigin.Begin)
            Dim Tec_PlaceKicking As Byte = brs.ReadByte
            If Tec_PlaceKicking > 99 Then
                NumericUpDown_TEC_PlaceKicking.Value = Tec_PlaceKicking - 128
            Else : NumericUpDown_TEC_PlaceKicking.Value = Tec_PlaceKicking
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_Swerve, SeekOrigin.Begin)
            Dim Tec_Swerve As Byte = brs.ReadByte
            If Tec_Swerve > 99 Then
                NumericUpDown_TEC_Swerve.Value = Tec_Swerve - 128
            Else : NumericUpDown_TEC_Swerve.Value = Tec_Swerve
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_BallControl, SeekOrigin.Begin)
            Dim Tec_BallCtrl As Byte = brs.ReadByte
            If Tec_BallCtrl > 99 Then
                NumericUpDown_TEC_BallCtrl.Value = Tec_BallCtrl - 128
            Else : NumericUpDown_TEC_BallCtrl.Value = Tec_BallCtrl
            End If
            brs.BaseStream.Seek(Player.Offsets_TEC_GKSkills, SeekOrigin.Begin)
            Dim Tec_GKSkills As Byte = brs.ReadByte
            If Tec_GKSkills > 99 Then
                NumericUpDown_TEC_GKSkills.Value = Tec_GKSkills - 128
            Else : NumericUpDown_TEC_GKSkills.Value = Tec_GKSkills
            End If
            'Read Speed
            brs.BaseStream.Seek(Player.Offsets_SPD_Response, SeekOrigin.Begin)
            Dim SPD_Respons As Byte = brs.ReadByte
            If SPD_Respons > 99 Then
                NumericUpDown_SPD_Respons.Value = SPD_Respons - 128
            Else : NumericUpDown_SPD_Respons.Value = SPD_Respons
            End If
            brs.BaseStream.Seek(Player.Offsets_SPD_Expower, SeekOrigin.Begin)
            Dim SPD_Expower As Byte = brs.ReadByte
            If SPD_Expower > 99 Then
                NumericUpDown_SPD_ExPower.Value = SPD_Expower - 128
            Else : NumericUpDown_SPD_ExPower.Value = SPD_Expower
            End If
            brs.BaseStream.Seek(Player.Offsets_SPD_DribbleSpeed, SeekOrigin.Begin)
            Dim SPD_DribbleSpd As Byte = brs.ReadByte
            If SPD_DribbleSpd > 99 Then
                NumericUpDown_SPD_DribbleSpd.Value = SPD_DribbleSpd - 128
            Else : NumericUpDown_SPD_DribbleSpd.Value = SPD_DribbleSpd
            End If
            brs.BaseStream.Seek(Player.Offsets_SPD_TopSpeed, SeekOrigin.Begin)
            Dim SPD_TopSpd As Byte = brs.ReadByte
            If SPD_TopSpd > 99 Then
                NumericUpDown_SPD_TopSpd.Value = SPD_TopSpd - 128
            Else : NumericUpDown_SPD_TopSpd.Value = SPD_TopSpd
            End If
            'Read Power
            brs.BaseStream.Seek(Player.Offsets_PWR_BodyBalance, SeekOrigin.Begin)
            Dim PWR_BodyBalance As Byte = brs.ReadByte
            If PWR_BodyBalance > 99 Then
                NumericUpDown_PWR_BodyBalance.Value = PWR_BodyBalance - 128
            Else : NumericUpDown_PWR_BodyBalance.Value = PWR_BodyBalance
            End If
            brs.BaseStream.Seek(Player.Offsets_PWR_Stamina, SeekOrigin.Begin)
            Dim PWR_Stamina As Byte = brs.ReadByte
            If PWR_Stamina > 99 Then
                NumericUpDown_PWR_Stamina.Value = PWR_Stamina - 128
            Else : NumericUpDown_PWR_Stamina.Value = PWR_Stamina
            End If
            ' The kicking power byte fills the shot power control. The GetMax handler also sets
            ' that control, so both names refer to one stat.
            brs.BaseStream.Seek(Player.Offsets_PWR_KickingPower, SeekOrigin.Begin)
            Dim PWR_KickingPower As Byte = brs.ReadByte
            If PWR_KickingPower > 99 Then
                NumericUpDown_PWR_ShotPower.Value = PWR_KickingPower - 128
            Else : NumericUpDown_PWR_ShotPower.Value = PWR_KickingPower
            End If
            brs.BaseStream.Seek(Player.Offsets_PWR_Jump, SeekOrigin.Begin)
            Dim PWR_Jump As Byte = brs.ReadByte
            If PWR_Jump > 99 Then
                NumericUpDown_PWR_Jump.Value = PWR_Jump - 128
            Else : NumericUpDown_PWR_Jump.Value = PWR_Jump
            End If
            'Read Str
            brs.BaseStream.Seek(Player.Offsets_STR_Tenacity, SeekOrigin.Begin)
            Dim STR_Tenacity As Byte = brs.ReadByte
            If STR_Tenacity > 99 Then
                NumericUpDown_STR_Tenacity.Value = STR_Tenacity - 128
            Else : NumericUpDown_STR_Tenacity.Value = STR_Tenacity
            End If
            brs.BaseStream.Seek(Player.Offsets_STR_TeamWork, SeekOrigin.Begin)
            Dim STR_Teamwork As Byte = brs.ReadByte
            If STR_Teamwork > 99 Then
                NumericUpDown_STR_TeamWork.Value = STR_Teamwork - 128
            Else : NumericUpDown_STR_TeamWork.Value = STR_Teamwork
            End If
            'Height real value is hex value + 148
            brs.BaseStream.Seek(Player.Offsets_GRL_Height, SeekOrigin.Begin)
            ' Byte plus the Integer literal gives an Integer, so a byte of 200 gives 348 instead
            ' of overflowing. A byte of 32 gives 180.
            NumericUpDown_GRL_Height.Value = brs.ReadByte + 148
            ToolStripStatusLabel1.Text = "'" & My.Settings.opnedfile & "' 成攻打開" 'Set our status to success message
            ' The tabs and save menus are enabled only after the last read, so a read that throws
            ' leaves them as they were.
            TabControl1.Enabled = True
            SaveBALFileToolStripMenuItem.Enabled = True
            ToolStripMenuItem1.Enabled = True
            EditToolStripMenuItem.Enabled = True
        Finally
            ' Releases the temp file before it is read again on save, and also when a value above
            ' is out of range and raises an error.
            brs.Close() 'Close for security reasons
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on the SaveType setting: 0 and 1 pick Player's two save routines, and any other
    ''' value calls neither. The callers still copy the scratch file out afterwards.
    ''' </summary>
    Private Sub SaveFile()
        Dim lnType As Integer = My.Settings.SaveType
        If lnType = 0 Then
            Player.Save_Normal()
        End If
        If lnType = 1 Then
            Player.Save_Max()
        End If
    End Sub
    'Files -> Save BAL File
    Private Sub SaveBALFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBALFileToolStripMenuItem.Click
        ' SaveFile runs first so that anything Player writes is in place before the scratch file
        ' is read back.
        SaveFile() 'Save stats to the file
        Dim bytes() As Byte = IO.File.ReadAllBytes(tempfilename)
        ' Encrypts the whole buffer in place, mirroring the decrypt done on open, and the result
        ' then overwrites the original path.
        _encrypt(bytes, bytes.Length)
        IO.File.WriteAllBytes(My.Settings.opnedfile, bytes)
        ToolStripStatusLabel1.Text = "'" & My.Settings.opnedfile & "' 成功保存" 'Set our status to success message
        MsgBox("已成功保存 !!!", MsgBoxStyle.OkOnly, "漢化 Ralberen")
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This resets to 0 on every start, so SaveFile uses Save_Normal unless SaveType is changed
        ' later in the session.
        My.Settings.SaveType = 0
        ToolStripStatusLabel1.Text = "Ready."
    End Sub

    'Files -> Open Decrypted BAL File
    Private Sub OpenBALDecryptedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenBALDecryptedToolStripMenuItem.Click
        Dim open As OpenFileDialog = New OpenFileDialog
        open.Filter = "bin|*.bin|AllFiles|*.*"
        If open.ShowDialog() = DialogResult.OK Then 'If the user select a file and press OK button.
            Dim sfilename As String = open.FileName()
            My.Settings.opnedfile = sfilename
            ' Same reset as the encrypted open: any scratch file left from an earlier session is
            ' removed with the folder.
            If IO.Directory.Exists("Data\temp\") Then 'If folder exist then we delete it with all its files ( This line is important since we usually work on full empty folder )
                IO.Directory.Delete("Data\temp\", True)
            End If
            IO.Directory.CreateDirectory("Data\temp\") 'Create directory 'Data\temp'
            ' There is no decryption here, so the scratch copy is the file exactly as chosen and
            ' must already be in the layout OpenFile reads.
            IO.File.Copy(sfilename, tempfilename, True) 'Copy the file to the destination file so that we can work the file from this point with tempfilename.
            OpenFile(tempfilename)
        End If
    End Sub

    'Files -> Save Decrypted BAL File
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        SaveFile() 'Save stats to the file
        Dim bytes() As Byte = IO.File.ReadAllBytes(tempfilename)
        ' The scratch bytes are written unchanged, so the saved file stays decrypted.
        IO.File.WriteAllBytes(My.Settings.opnedfile, bytes)
        ToolStripStatusLabel1.Text = "'" & My.Settings.opnedfile & "' 成功保存" 'Set our status to success message
        MsgBox("已成功保存 !!!", MsgBoxStyle.OkOnly, "漢化 Ralberen")
    End Sub

    ''' <summary>
    ''' Sets every shown stat to 99 and ticks all fourteen position boxes. Because 99 is not above
    ''' 99, saving these values involves no 128 flag on the form side.
    ''' </summary>
    Private Sub GetMaxStatsAndPositionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetMaxStatsAndPositionsToolStripMenuItem.Click
        NumericUpDown_TEC_Attack.Value = 99
        NumericUpDown_TEC_BallCtrl.Value = 99
        NumericUpDown_TEC_Defence.Value = 99
        NumericUpDown_TEC_DribbleAcc.Value = 99
        NumericUpDown_TEC_GKSkills.Value = 99
        NumericUpDown_TEC_HeaderAcc.Value = 99
        NumericUpDown_TEC_LongPassAcc.Value = 99
        NumericUpDown_TEC_LongPassSpd.Value = 99
        NumericUpDown_TEC_PlaceKicking.Value = 99
        NumericUpDown_TEC_ShortPassAcc.Value = 99
        NumericUpDown_TEC_ShortPassSpd.Value = 99
        NumericUpDown_TEC_ShotAcc.Value = 99
        NumericUpDown_TEC_Swerve.Value = 99
        NumericUpDown_SPD_DribbleSpd.Value = 99
        NumericUpDown_SPD_ExPower.Value = 99
        NumericUpDown_SPD_Respons.Value = 99
        NumericUpDown_SPD_TopSpd.Value = 99
        NumericUpDown_PWR_BodyBalance.Value = 99
        NumericUpDown_PWR_Jump.Value = 99
        NumericUpDown_PWR_ShotPower.Value = 99
        NumericUpDown_PWR_Stamina.Value = 99
        NumericUpDown_STR_Tenacity.Value = 99
        NumericUpDown_STR_TeamWork.Value = 99
        CheckBox_POS_AMF.Checked = True
        CheckBox_POS_CB.Checked = True
        CheckBox_POS_CF.Checked = True
        CheckBox_POS_CMF.Checked = True
        CheckBox_POS_DMF.Checked = True
        CheckBox_POS_GK.Checked = True
        CheckBox_POS_LB.Checked = True
        CheckBox_POS_LMF.Checked = True
        CheckBox_POS_LWF.Checked = True
        CheckBox_POS_RB.Checked = True
        CheckBox_POS_RMF.Checked = True
        CheckBox_POS_RWF.Checked = True
        CheckBox_POS_SS.Checked = True
        CheckBox_POS_SWP.Checked = True

        ' Player.SetMax runs after the controls already show the maximum values.
        Player.SetMax()
    End Sub

End Class
