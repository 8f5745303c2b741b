Imports System.IO

''' <summary>The start and the exit of the screen.</summary>
Public Class StartTests
    ''' <summary>
    ''' The screen's own settings file. The tests create, replace or delete it to control how the
    ''' screen starts.
    ''' </summary>
    Private ReadOnly mstrScreenFile As String = Path.Combine(IniDir, "H8202MT_配分表確定.xml")

    <Fact>
    Public Sub Start_ShowsHeaderKeysStoreColumnsAndWritesTheScreenFile()
        WithProgram(Sub(frm)
                        ' The header panel holds the title and the program id. Of the keys checked
                        ' here, only F1 is on before any search.
                        Assert.Equal("商 品 配 分 表", frm.CntHP.mcntHP_NAME(0))
                        Assert.Equal("H8202MT", frm.CntHP.mcntHP_NAME(1))
                        Assert.Equal("00001", frm.CntHP.mcntHP_NAME(8))
                        Assert.True(frm.CntFP.mcntFPintF_FUNC(Const_F1))
                        Assert.False(frm.CntFP.mcntFPintF_FUNC(Const_F6) Or frm.CntFP.mcntFPintF_FUNC(Const_F11) Or frm.CntFP.mcntFPintF_FUNC(Const_F12))
                        ' Store columns are the DATA## columns other than DATA00, which belongs to
                        ' the main store, here store 1. Their headers are the store numbers.
                        Dim stores = frm.dgvMain.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Name Like "DATA##" AndAlso c.Name <> "DATA00")
                        Assert.Equal({"2", "3", "5", "7"}, stores.Select(Function(c) c.HeaderText).ToArray())
                        Assert.Equal(1, gintTenpo_Main)
                        Assert.Equal("メーカー", frm.lblMaker.Text)
                        Assert.True(frm.cbHinban.Checked AndAlso frm.cbHDenp.Checked)
                    End Sub, Sub() File.Delete(mstrScreenFile))
        ' The file was deleted before the start, so the screen writes it back with both filters
        ' ticked, stored as 1.
        Dim strXml As String = File.ReadAllText(mstrScreenFile)
        Assert.Contains("<HinbanChecked>1</HinbanChecked>", strXml)
        Assert.Contains("<HDenpChecked>1</HDenpChecked>", strXml)
    End Sub

    <Fact>
    Public Sub Start_ReadsTheFiltersFromTheScreenFile()
        WithProgram(Sub(frm)
                        ' HinbanChecked 0 and HDenpChecked 1 in the file set the two filters at
                        ' start.
                        Assert.False(frm.cbHinban.Checked)
                        Assert.True(frm.cbHDenp.Checked)
                    End Sub, Sub() File.WriteAllText(mstrScreenFile, "<?xml version=""1.0""?><XmlData><HinbanChecked>0</HinbanChecked><HDenpChecked>1</HDenpChecked></XmlData>"))
        ' Deleted so the next test starts without this file.
        File.Delete(mstrScreenFile)
    End Sub

    <Fact>
    Public Sub Start_WithAnUnreadableScreenFile_ShowsMessage90AndCloses()
        WithProgram(Sub(frm)
                        ' A file that is not XML gives the read-failure message, and the screen
                        ' closes.
                        Assert.Equal({"画面定義ファイルが読み込めませんでした。"}, Messages)
                        Assert.True(frm.IsDisposed OrElse Not frm.Visible)
                    End Sub, Sub() File.WriteAllText(mstrScreenFile, "not xml"))
        File.Delete(mstrScreenFile)
    End Sub

    <Fact>
    Public Sub Start_WithTheSupplierSwitch_NamesSuppliers()
        WithProgram(Sub(frm)
                        ' With the SNAME switch set, the maker label and the names in the grid
                        ' come from suppliers.
                        Assert.Equal("仕入先", frm.lblMaker.Text)
                        Search(frm, "101", "C-300", Nothing)
                        Assert.Equal("アルファ物流", gdtbMain.Rows(0)("MAKER_NM"))
                    End Sub, Sub() Exec("UPDATE SNAME SET VALUE1 = 1 WHERE MAIN = 999 AND SUB = 330"))
    End Sub

    <Fact>
    Public Sub F1_ClosesAndWritesTheSettingsBack()
        Dim strIni As String = Path.Combine(IniDir, "初期設定.xml")
        ' The shared settings file is kept here and restored in Finally, since F1 rewrites it.
        Dim strKept As String = File.ReadAllText(strIni)
        Try
            WithProgram(Sub(frm)
                            ' F1 writes the staff number back zero-padded to five digits, 7
                            ' becoming 00007, along with the last CSV path. It then closes the
                            ' screen and its database connection.
                            glngIni担当者 = 7
                            gstrIniCSV_WRITE_PATHLast = "CSV7"
                            PressKey(frm, Keys.F1)
                            Assert.True(frm.IsDisposed)
                            Assert.Equal(ConnectionState.Closed, frm.mcnnMate.State)
                        End Sub)
            Dim strIniNow As String = File.ReadAllText(strIni)
            Assert.Contains("<Xml担当者>00007</Xml担当者>", strIniNow)
            Assert.Contains("<XmlCSV_WRITE_PATHLast>CSV7</XmlCSV_WRITE_PATHLast>", strIniNow)
        Finally
            File.WriteAllText(strIni, strKept)
        End Try
    End Sub
End Class
