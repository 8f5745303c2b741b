Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's main form on a UI thread against the freshly loaded sample database. Message boxes
''' are answered with OK and their texts kept in Messages; other modal forms are met by handlers.
''' </summary>
Public Module Harness
    Public Const C_DB As String = "Server=localhost;Port=3306;Database=h8202mt;User ID=h8202mt;Password=h8202mt"
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mHandlers As New List(Of Func(Of Form, Boolean))
    Private mHandlerError As Exception
    Private ReadOnly mForms As New HashSet(Of Form)

    Private Sub DisposeForms()
        For Each frm As Form In mForms
            frm.Dispose()
        Next
        mForms.Clear()
    End Sub

    Public ReadOnly Property Root As String
        Get
            Dim strDir As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(strDir, "stubs", "sample.sql"))
                strDir = Path.GetDirectoryName(strDir.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            Return strDir
        End Get
    End Property

    Public ReadOnly Property IniDir As String
        Get
            Return Path.Combine(Application.StartupPath, "INI")
        End Get
    End Property

    Public Sub Exec(strSQL As String)
        Using cnn As New MySqlConnection(C_DB)
            cnn.Open()
            Using cmd As New MySqlCommand(strSQL, cnn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Query(strSQL As String) As DataTable
        Dim dtb As New DataTable
        Using cnn As New MySqlConnection(C_DB)
            cnn.Open()
            Using cmd As New MySqlCommand(strSQL, cnn), rdr As MySqlDataReader = cmd.ExecuteReader()
                dtb.Load(rdr)
            End Using
        End Using
        Return dtb
    End Function

    Public Function Scalar(strSQL As String) As Long
        Return CLng(Query(strSQL).Rows(0)(0))
    End Function

    ''' <summary>The schema and the sample data, loaded afresh.</summary>
    Public Sub ResetDatabase()
        Exec(File.ReadAllText(Path.Combine(Root, "src", "DB", "H8202MT.sql")))
        Exec(File.ReadAllText(Path.Combine(Root, "stubs", "sample.sql")))
    End Sub

    ''' <summary>The module state a new start of the program has.</summary>
    Private Sub ResetProgram()
        ' Forms are disposed on this thread: a finalizer that disposes one ends the run under Mono.
        For Each frm As Form In {gFrmItem, gFrmH8410MT, gFrmMs_Get}
            If frm IsNot Nothing Then mForms.Add(frm)
        Next
        DisposeForms()
        gobjCommDB = New clsCommDB.mclsCommDB
        gobjTenpo = New clsTENPO.mclsTENPO
        gobjSystm = New clsSYSTM.mclsSYSTM
        gobjTanto = New clsTANTO.mclsTANTO
        gobjSyohn = New clsSYOHN.mclsSYOHN
        gobjSname = New clsSNAME.mclsSNAME
        gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
        gobjIDOTZ = New clsIDOT.ClsIDOT
        gFrmH8410MT = New H8410MT.frmH8410MT
        gFrmItem = New FrmH8202MT_Item
        mForms.UnionWith({gFrmItem, gFrmH8410MT, gFrmMs_Get})
        gdtbMain = New DataTable
        gdtbTenpo = New DataTable
        gintTenpo_Max = 0
        gintItemRow = 0
    End Sub

    ''' <summary>Runs act on the first open form that suits it, inside whatever modal loop is running; act returns True when done.</summary>
    Public Sub WhenOpen(act As Func(Of Form, Boolean))
        mHandlers.Add(act)
    End Sub

    ''' <summary>Runs act on the allocation dialog once its keys are set up.</summary>
    Public Sub WhenItemDialog(act As Action(Of FrmH8202MT_Item))
        WhenOpen(Function(f)
                     Dim item = TryCast(f, FrmH8202MT_Item)
                     If item Is Nothing OrElse Not item.CntFP1.mcntFPintF_FUNC(12) Then Return False
                     act(item)
                     Return True
                 End Function)
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        ' A timer does not tick again while its own tick runs, and a handler may open a modal form:
        ' each tick hands the watch to a new timer.
        CType(sender, Windows.Forms.Timer).Dispose()
        mTimers.Remove(CType(sender, Windows.Forms.Timer))
        StartTimer()
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            mForms.Add(frm)
            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = DialogResult.OK
                Return
            End If
            For Each act As Func(Of Form, Boolean) In mHandlers.ToList()
                If Not frm.Visible Then Continue For
                ' Out of the list while it runs, so that a modal form it opens does not call it again.
                mHandlers.Remove(act)
                Try
                    If act(frm) Then Return
                Catch ex As Exception
                    ' The test has failed: the modal forms close, so that the run goes on.
                    mHandlerError = ex
                    For Each frmOpen As Form In Application.OpenForms.Cast(Of Form).Skip(1).Reverse().ToList()
                        frmOpen.Close()
                    Next
                    Return
                End Try
                mHandlers.Add(act)
            Next
        Next
    End Sub

    Private ReadOnly mTimers As New List(Of Windows.Forms.Timer)

    Private Sub StartTimer()
        Dim tmr As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler tmr.Tick, AddressOf Tick
        mTimers.Add(tmr)
        tmr.Start()
    End Sub

    Public Sub Pump()
        For intI As Integer = 1 To 20
            Application.DoEvents()
            Thread.Sleep(5)
        Next
    End Sub

    ''' <summary>Starts the main form on a UI thread, runs body with it and closes it.</summary>
    Public Sub WithProgram(body As Action(Of mFrmH8202MT), Optional prepare As Action = Nothing)
        ResetDatabase()
        Messages.Clear()
        mHandlers.Clear()
        mHandlerError = Nothing
        If prepare IsNot Nothing Then prepare()
        Dim errBody As Exception = Nothing
        Dim thd As New Thread(Sub()
                                  StartTimer()
                                      Try
                                          ResetProgram()
                                          Dim frm As New mFrmH8202MT
                                          mForms.Add(frm)
                                          frm.Show()
                                          Pump()
                                          body(frm)
                                          If Not frm.IsDisposed Then frm.Close()
                                      Catch ex As Exception
                                          errBody = ex
                                      End Try
                                  mTimers.ForEach(Sub(t) t.Dispose())
                                  mTimers.Clear()
                                  DisposeForms()
                              End Sub, 64 * 1024 * 1024)
        thd.SetApartmentState(ApartmentState.STA)
        thd.Start()
        thd.Join()
        ' A handler's failure comes first: the body fails after it for want of what it did.
        If mHandlerError IsNot Nothing Then Throw New Exception(mHandlerError.ToString())
        If errBody IsNot Nothing Then Throw New Exception(errBody.ToString())
    End Sub

    ''' <summary>A key pressed on the form, as the keyboard sends it.</summary>
    Public Sub PressKey(frm As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(key)})
        Pump()
    End Sub

    ''' <summary>
    ''' Keys typed into the focused control of frm, as the message loop hands them on: each key down, then
    ''' the character of a letter, a digit, Enter or Backspace.
    ''' </summary>
    Public Sub TypeKeys(frm As Form, ParamArray pressed() As Keys)
        For Each key As Keys In pressed
            SendToFocus(frm, &H100, key)
            If (key >= Keys.A AndAlso key <= Keys.Z) OrElse (key >= Keys.D0 AndAlso key <= Keys.D9) OrElse key = Keys.Enter OrElse key = Keys.Back Then
                SendToFocus(frm, &H102, AscW(Char.ToLower(ChrW(key))))
            End If
        Next
    End Sub

    Private Sub SendToFocus(frm As Form, intMsg As Integer, intParam As Integer)
        Dim ctl As Control = frm.ActiveControl
        Dim msg As Message = Message.Create(ctl.Handle, intMsg, New IntPtr(intParam), IntPtr.Zero)
        If ctl.PreProcessControlMessage(msg) <> PreProcessControlState.MessageProcessed Then
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {msg})
        End If
        Pump()
    End Sub

    Public Sub Search(frm As mFrmH8202MT, strMaker As String, strHinban As String, strHDenp As String)
        frm.txtMAKER.Text = strMaker
        frm.cbHinban.Checked = strHinban IsNot Nothing
        frm.txtHINBAN.Text = strHinban
        frm.cbHDenp.Checked = strHDenp IsNot Nothing
        frm.txtHDENP.Text = strHDenp
        frm.btnSelect.PerformClick()
        Pump()
    End Sub

    ''' <summary>A double click on a grid row, as the mouse sends it.</summary>
    Public Sub DoubleClickRow(frm As mFrmH8202MT, intRow As Integer)
        Dim args As New DataGridViewCellMouseEventArgs(2, intRow, 5, 5, New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.dgvMain, {args})
        Pump()
    End Sub

    ''' <summary>The row of gdtbMain with this item, colour and size.</summary>
    Public Function MainRow(strHinban As String, strColor As String, strSize As String) As DataRow
        Return gdtbMain.Select(String.Format("HINBAN = '{0}' AND COLOR = '{1}' AND SSIZE = '{2}'", strHinban, strColor, strSize)).Single()
    End Function
End Module
