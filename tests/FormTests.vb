<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1 through its default instance, the one the program runs and Player reads.
''' Each test makes its own record in the layout that Player.vb describes.
''' </summary>
Public Class FormTests
    ''' <summary>
    ''' Must match the path in Player.vb, because Opened copies the record here and Player reads and
    ''' writes this file.
    ''' </summary>
    Private Const TempFile As String = "Data\temp\file.tmp"
    Private Const BalFile As String = "player.bin"

    ''' <summary>A record of 112 bytes: names, GK ticked, ratings of 50 with Attack at 200 (72), height 35 (183), a filled tail.</summary>
    Private Shared Function Record() As Byte()
        ' Bounds 0 to 111 give 112 bytes, which reach past the height byte at 103.
        Dim bytes(111) As Byte
        Text.Encoding.UTF8.GetBytes("Ana Ruiz").CopyTo(bytes, 0)
        Text.Encoding.UTF8.GetBytes("RUIZ").CopyTo(bytes, 46)
        bytes(64) = 1
        For i As Integer = 80 To 102
            bytes(i) = 50
        Next
        ' Attack is stored as 200, which is 128 + 72, so the form shows 72 by the rule in
        ' Player.vb.
        bytes(80) = 200
        ' The height is stored as 35, and 35 + 148 = 183 cm.
        bytes(103) = 35
        ' Bytes 104 to 111 lie outside the layout; the save tests compare whole files, so a save
        ' must leave these 238s as they are.
        For i As Integer = 104 To 111
            bytes(i) = 238
        Next
        Return bytes
    End Function

    ''' <summary>A fresh default instance with the record opened, as Open Decrypted BAL File does once a file is chosen.</summary>
    Private Shared Function Opened(ByVal bytes() As Byte) As evleVik.Form1
        ' Clearing the default instance makes the next access build a new Form1, so no edits carry
        ' over from an earlier test.
        evleVik.My.MyProject.Forms.Form1 = Nothing
        Dim form As evleVik.Form1 = evleVik.My.MyProject.Forms.Form1
        IO.File.WriteAllBytes(BalFile, bytes)
        evleVik.My.MySettings.Default.opnedfile = BalFile
        ' Starting at SaveType 0 means a save takes the Save_Normal path unless a test changes it.
        evleVik.My.MySettings.Default.SaveType = 0
        IO.Directory.CreateDirectory("Data\temp\")
        IO.File.Copy(BalFile, TempFile, True)
        form.OpenFile(TempFile)
        Return form
    End Function

    ''' <summary>Clicks a save item and closes the message box that it ends in.</summary>
    Private Shared Sub ClickAndCloseBox(ByVal item As ToolStripItem)
        ' The timer ticks on the UI thread while the modal message box is running its own loop,
        ' and it closes every open form that is not a Form1, which lets PerformClick return.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) TypeOf f IsNot evleVik.Form1).ToList()
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            item.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StartResetsSaveTypeAndShowsReady()
        ' SaveType is set to 1 first, so the assertion of 0 below shows that starting the form
        ' resets it.
        evleVik.My.MySettings.Default.SaveType = 1
        evleVik.My.MyProject.Forms.Form1 = Nothing
        Dim form As evleVik.Form1 = evleVik.My.MyProject.Forms.Form1
        form.Show()
        Application.DoEvents()
        Assert.Equal(0, evleVik.My.MySettings.Default.SaveType)
        Assert.Equal("Ready.", form.ToolStripStatusLabel1.Text)
        Assert.Equal({"File", "Edit"}, form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenShowsTheRecord()
        Dim form As evleVik.Form1 = Opened(Record())
        Assert.Equal("Ana Ruiz", form.TextBox_GRL_PlayerName.Text)
        Assert.Equal("RUIZ", form.TextBox_GRL_ShirtName.Text)
        Assert.Equal(72D, form.NumericUpDown_TEC_Attack.Value)
        Assert.Equal(50D, form.NumericUpDown_STR_TeamWork.Value)
        Assert.Equal(183D, form.NumericUpDown_GRL_Height.Value)
        Assert.True(form.SaveBALFileToolStripMenuItem.Enabled)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(100)>
    Public Sub OpenFailsOnARatingOutOfRange(ByVal stored As Byte)
        Dim bytes() As Byte = Record()
        bytes(Player.Offsets_TEC_Defence) = stored
        ' For both stored values, OpenFile must throw ArgumentOutOfRangeException instead of
        ' showing a rating.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() Opened(bytes))
    End Sub

    <Fact>
    Public Sub SaveWritesTheEditEncrypted()
        Dim form As evleVik.Form1 = Opened(Record())
        form.NumericUpDown_TEC_Attack.Value = 80
        form.NumericUpDown_TEC_Defence.Value = 60
        form.NumericUpDown_GRL_Height.Value = 190
        ClickAndCloseBox(form.SaveBALFileToolStripMenuItem)
        Dim expected() As Byte = Record()
        ' The stored Attack byte was above 99, so the save keeps its extra 128: 80 + 128 = 208.
        expected(80) = 208
        expected(81) = 60
        ' The height of 190 is stored as 190 - 148 = 42.
        expected(103) = 42
        Dim saved() As Byte = IO.File.ReadAllBytes(BalFile)
        ' The bytes on disk must differ from the plain record until _decrypt turns them back in
        ' place.
        Assert.NotEqual(expected, saved)
        evleVik.Form1._decrypt(saved, saved.Length)
        Assert.Equal(expected, saved)
    End Sub

    <Fact>
    Public Sub SetMaxThenSaveWritesEveryRatingAndPosition()
        Dim form As evleVik.Form1 = Opened(Record())
        form.GetMaxStatsAndPositionsToolStripMenuItem.PerformClick()
        ClickAndCloseBox(form.SaveBALFileToolStripMenuItem)
        Dim saved() As Byte = IO.File.ReadAllBytes(BalFile)
        evleVik.Form1._decrypt(saved, saved.Length)
        ' Attack keeps its extra 128, so 99 is stored as 227; the other 22 ratings are stored as
        ' plain 99.
        Assert.Equal(227, saved(80))
        Assert.All(saved.Skip(81).Take(22), Sub(b) Assert.Equal(99, b))
        ' These are the 14 position bytes, 64 to 77, all ticked.
        Assert.All(saved.Skip(64).Take(14), Sub(b) Assert.Equal(1, b))
    End Sub

    <Fact>
    Public Sub DecryptedSaveWritesTheEditPlain()
        Dim form As evleVik.Form1 = Opened(Record())
        form.NumericUpDown_PWR_Jump.Value = 77
        ClickAndCloseBox(form.ToolStripMenuItem1)
        Dim expected() As Byte = Record()
        expected(Player.Offsets_PWR_Jump) = 77
        ' This save writes the temp bytes unchanged, so the file must equal the plain record.
        Assert.Equal(expected, IO.File.ReadAllBytes(BalFile))
    End Sub

    <Fact>
    Public Sub SaveOfAnUnknownSaveTypeWritesNothing()
        Dim form As evleVik.Form1 = Opened(Record())
        form.NumericUpDown_PWR_Jump.Value = 77
        ' A SaveType of 2 should take neither save path, so the file must keep the record exactly
        ' as Opened wrote it.
        evleVik.My.MySettings.Default.SaveType = 2
        ClickAndCloseBox(form.ToolStripMenuItem1)
        Assert.Equal(Record(), IO.File.ReadAllBytes(BalFile))
    End Sub
End Class
