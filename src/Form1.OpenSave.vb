Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Declared WithEvents so that a method of this form can bind to its events with a Handles
    ''' clause, as the button handlers below do for their items.
    ''' </summary>
    Public WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl

    ''' <summary>
    ''' Opens a file dialog, stores the chosen path in FilePath, then calls ReadFile.
    ''' </summary>
    Private Sub ButtonItem1Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem1.Click
        ' No Filter is set, so the dialog lists files of every type, and only its title tells the
        ' user which kind of file to choose.
        Dim O As New OpenFileDialog
        O.Title = "Open Skyrim .exs Save"
        ' ShowDialog blocks until the dialog closes, so FileName below is read only after the user
        ' has finished choosing. If the dialog is cancelled or closed, the open file stays as it was.
        If O.ShowDialog() <> DialogResult.OK Then Return
        ' FilePath has to be set before ReadFile runs, because ReadFile opens its reader from
        ' FilePath. FilePath is also the value that the save handler checks and writes to, so once
        ' a file is chosen here, every later save targets that file.
        FilePath = O.FileName
        ' ReadFile fills the controls ii1 to ii97 and records the offsets Stats1 to Stats97. Those
        ' offsets are the only positions the save handler writes to, so a save is only meaningful
        ' after this call has completed for the current FilePath.
        ReadFile()
    End Sub

    ''' <summary>
    ''' Writes each iiN value, big-endian, back at the offset StatsN that ReadFile kept. Before any
    ''' file is opened FilePath is Nothing and nothing is written.
    ''' </summary>
    Private Sub ButtonItem2Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem2.Click
        If FilePath Is Nothing Then Return
        ' The writer uses the same big-endian order as the reader in ReadFile. For example,
        ' ii1.Value = 300 becomes the bytes 00 00 01 2C at Stats1. Written little-endian instead,
        ' those bytes would be 2C 01 00 00, and ReadFile would show them as 738263040.
        Dim w As New PackageIO.Writer(FilePath, PackageIO.Endian.Big, 0L, IO.FileAccess.Write, IO.FileShare.ReadWrite)
        ' Every write sets its own Position. Each StatsN comes from a separate label search, so
        ' nothing makes Stats2 equal Stats1 + 4, and relying on the position left by the previous
        ' write would put values in the wrong places.
        w.Position = Stats1
        ' Stats1 marks the first byte of the value, already past ReadFile's one-byte skip. Writing
        ' four bytes here therefore replaces exactly the four bytes that ReadFile read for ii1,
        ' and the file keeps its length.
        w.WriteInt32(ii1.Value)
        w.Position = Stats2
        w.WriteInt32(ii2.Value)
        w.Position = Stats3
        w.WriteInt32(ii3.Value)
        w.Position = Stats4
        w.WriteInt32(ii4.Value)
        w.Position = Stats5
        w.WriteInt32(ii5.Value)
        w.Position = Stats6
        w.WriteInt32(ii6.Value)
        w.Position = Stats7
        w.WriteInt32(ii7.Value)
        w.Position = Stats8
        w.WriteInt32(ii8.Value)
        w.Position = Stats9
        w.WriteInt32(ii9.Value)
        w.Position = Stats10
        w.WriteInt32(ii10.Value)
        w.Position = Stats11
        w.WriteInt32(ii11.Value)
        w.Position = Stats12
        w.WriteInt32(ii12.Value)
        w.Position = Stats13
        w.WriteInt32(ii13.Value)
        w.Position = Stats14
        w.WriteInt32(ii14.Value)
        w.Position = Stats15
        w.WriteInt32(ii15.Value)
        w.Position = Stats16
        w.WriteInt32(ii16.Value)
        w.Position = Stats17
        w.WriteInt32(ii17.Value)
        w.Position = Stats18
        w.WriteInt32(ii18.Value)
        w.Position = Stats19
        w.WriteInt32(ii19.Value)
        w.Position = Stats20
        w.WriteInt32(ii20.Value)
        w.Position = Stats21
        w.WriteInt32(ii21.Value)
        w.Position = Stats22
        w.WriteInt32(ii22.Value)
        w.Position = Stats23
        w.WriteInt32(ii23.Value)
        w.Position = Stats24
        w.WriteInt32(ii24.Value)
        w.Position = Stats25
        w.WriteInt32(ii25.Value)
        w.Position = Stats26
        w.WriteInt32(ii26.Value)
        w.Position = Stats27
        w.WriteInt32(ii27.Value)
        w.Position = Stats28
        w.WriteInt32(ii28.Value)
        w.Position = Stats29
        w.WriteInt32(ii29.Value)
        w.Position = Stats30
        w.WriteInt32(ii30.Value)
        w.Position = Stats31
        w.WriteInt32(ii31.Value)
        w.Position = Stats32
        w.WriteInt32(ii32.Value)
        w.Position = Stats33
        w.WriteInt32(ii33.Value)
        w.Position = Stats34
        w.WriteInt32(ii34.Value)
        w.Position = Stats35
        w.WriteInt32(ii35.Value)
        w.Position = Stats36
        w.WriteInt32(ii36.Value)
        w.Position = Stats37
        w.WriteInt32(ii37.Value)
        w.Position = Stats38
        w.WriteInt32(ii38.Value)
        ' The blocks run in index order. If two offsets are equal, for example Stats39 and
        ' Stats41, the later block overwrites the earlier one, so those four bytes end up holding
        ' ii41's value.
        w.Position = Stats39
        w.WriteInt32(ii39.Value)
        w.Position = Stats40
        w.WriteInt32(ii40.Value)
        w.Position = Stats41
        w.WriteInt32(ii41.Value)
        w.Position = Stats42
        w.WriteInt32(ii42.Value)
        w.Position = Stats43
        w.WriteInt32(ii43.Value)
        w.Position = Stats44
        w.WriteInt32(ii44.Value)
        w.Position = Stats45
        w.WriteInt32(ii45.Value)
        w.Position = Stats46
        w.WriteInt32(ii46.Value)
        w.Position = Stats47
        w.WriteInt32(ii47.Value)
        w.Position = Stats48
        w.WriteInt32(ii48.Value)
        w.Position = Stats49
        w.WriteInt32(ii49.Value)
        w.Position = Stats50
        w.WriteInt32(ii50.Value)
        w.Position = Stats51
        w.WriteInt32(ii51.Value)
        w.Position = Stats52
        w.WriteInt32(ii52.Value)
        w.Position = Stats53
        w.WriteInt32(ii53.Value)
        w.Position = Stats54
        w.WriteInt32(ii54.Value)
        w.Position = Stats55
        w.WriteInt32(ii55.Value)
        w.Position = Stats56
        w.WriteInt32(ii56.Value)
        w.Position = Stats57
        w.WriteInt32(ii57.Value)
        w.Position = Stats58
        w.WriteInt32(ii58.Value)
        w.Position = Stats59
        w.WriteInt32(ii59.Value)
        w.Position = Stats60
        w.WriteInt32(ii60.Value)
        w.Position = Stats61
        w.WriteInt32(ii61.Value)
        w.Position = Stats62
        w.WriteInt32(ii62.Value)
        w.Position = Stats63
        w.WriteInt32(ii63.Value)
        w.Position = Stats64
        w.WriteInt32(ii64.Value)
        w.Position = Stats65
        w.WriteInt32(ii65.Value)
        w.Position = Stats66
        w.WriteInt32(ii66.Value)
        w.Position = Stats67
        w.WriteInt32(ii67.Value)
        w.Position = Stats68
        w.WriteInt32(ii68.Value)
        w.Position = Stats69
        w.WriteInt32(ii69.Value)
        w.Position = Stats70
        w.WriteInt32(ii70.Value)
        w.Position = Stats71
        w.WriteInt32(ii71.Value)
        w.Position = Stats72
        w.WriteInt32(ii72.Value)
        w.Position = Stats73
        w.WriteInt32(ii73.Value)
        w.Position = Stats74
        w.WriteInt32(ii74.Value)
        w.Position = Stats75
        w.WriteInt32(ii75.Value)
        w.Position = Stats76
        w.WriteInt32(ii76.Value)
        w.Position = Stats77
        w.WriteInt32(ii77.Value)
        w.Position = Stats78
        w.WriteInt32(ii78.Value)
        w.Position = Stats79
        w.WriteInt32(ii79.Value)
        w.Position = Stats80
        w.WriteInt32(ii80.Value)
        w.Position = Stats81
        w.WriteInt32(ii81.Value)
        w.Position = Stats82
        w.WriteInt32(ii82.Value)
        w.Position = Stats83
        w.WriteInt32(ii83.Value)
        w.Position = Stats84
        w.WriteInt32(ii84.Value)
        w.Position = Stats85
        w.WriteInt32(ii85.Value)
        w.Position = Stats86
        w.WriteInt32(ii86.Value)
        w.Position = Stats87
        w.WriteInt32(ii87.Value)
        w.Position = Stats88
        w.WriteInt32(ii88.Value)
        w.Position = Stats89
        w.WriteInt32(ii89.Value)
        w.Position = Stats90
        w.WriteInt32(ii90.Value)
        w.Position = Stats91
        w.WriteInt32(ii91.Value)
        w.Position = Stats92
        w.WriteInt32(ii92.Value)
        w.Position = Stats93
        w.WriteInt32(ii93.Value)
        w.Position = Stats94
        w.WriteInt32(ii94.Value)
        w.Position = Stats95
        w.WriteInt32(ii95.Value)
        w.Position = Stats96
        w.WriteInt32(ii96.Value)
        w.Position = Stats97
        w.WriteInt32(ii97.Value)
        ' The writer is closed only after all 97 values have been written. A control edited after
        ' this point changes the file only when the save runs again.
        w.Close(True, False)
    End Sub

End Class
