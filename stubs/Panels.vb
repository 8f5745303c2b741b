' Stand-ins for the suite's screen parts: the function-key panel cntFkeyPanel, the header panel
' cntHeadPanel (its namespace is spelled cntHaedPanel), their 800-wide forms cntFkeyPanel86 and
' cntHeadPanel86, and the input box NnsTextBox.

''' <summary>Function-key numbers of the panel: F1 = 1 … F12 = 12, with the shift layer 13 … 24.</summary>
Public Module cntFkeyConst
    Public Const Const_F1 As Integer = 1
    Public Const Const_F3 As Integer = 3
    Public Const Const_F5 As Integer = 5
    Public Const Const_F6 As Integer = 6
    Public Const Const_F7 As Integer = 7
    Public Const Const_F8 As Integer = 8
    Public Const Const_F11 As Integer = 11
    Public Const Const_F12 As Integer = 12
    Public Const Const_F13 As Integer = 13
    Public Const Const_F17 As Integer = 17
End Module

Namespace cntFkeyPanel

    ''' <summary>
    ''' Twelve key buttons with a message line and a progress bar. A key is on when mcntFPintF_FUNC(0)
    ''' (the panel) and its own mcntFPintF_FUNC(n) are True; a click or cntFkey_Down_Chk of a key that
    ''' is on raises cntFkey_Down.
    ''' </summary>
    Public Class cntFkeyPanel
        Inherits UserControl

        Private Const C_KEYS As Integer = 12
        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String
        ''' <summary>(0) = total, (1) = current.</summary>
        Public mcntFPintPbar(1) As Integer

        Public Event cntFkey_Down(ByVal e As Integer)

        Private ReadOnly mlblMsg As New Label With {.TextAlign = ContentAlignment.MiddleLeft, .BorderStyle = BorderStyle.Fixed3D}
        Private ReadOnly mPbar As New ProgressBar With {.Visible = False}
        Private ReadOnly mbtnKey(C_KEYS) As Button

        Public Sub New()
            SuspendLayout()
            BackColor = Color.DimGray
            Controls.Add(mlblMsg)
            Controls.Add(mPbar)
            For intKey As Integer = 1 To C_KEYS
                Dim intThis As Integer = intKey
                mbtnKey(intKey) = New Button With {.TabStop = False, .Enabled = False, .FlatStyle = FlatStyle.Flat}
                AddHandler mbtnKey(intKey).Click, Sub() cntFkey_Down_Chk(intThis)
                Controls.Add(mbtnKey(intKey))
            Next
            mcntFP_Init()
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim intW As Integer = (Width - 8) \ C_KEYS
            For intKey As Integer = 1 To C_KEYS
                mbtnKey(intKey).SetBounds(4 + (intKey - 1) * intW, 4, intW - 2, 40)
            Next
            mlblMsg.SetBounds(4, 48, Width \ 2, 24)
            mPbar.SetBounds(Width \ 2 + 8, 48, Width \ 2 - 14, 24)
        End Sub

        Public Sub mcntFP_Init()
            For intKey As Integer = 0 To 24
                mcntFPintF_FUNC(intKey) = False
                mcntFPstrL_NAME(intKey) = ""
                mcntFPstrB_NAME(intKey) = ""
                mcntFPcolBColor(intKey) = Color.LightGray
                mcntFPcolFColor(intKey) = Color.Black
            Next
            mcntFPstrMsg = ""
            mcntFPintPbar(0) = 0
            mcntFPintPbar(1) = 0
        End Sub

        ''' <summary>1 = the keys, 5 = the message, 6 = the progress bar.</summary>
        Public Sub cntsubFP_Disp(intMode As Integer)
            Select Case intMode
                Case 1
                    For intKey As Integer = 1 To C_KEYS
                        With mbtnKey(intKey)
                            .Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                            .Enabled = mcntFPintF_FUNC(0) AndAlso mcntFPintF_FUNC(intKey)
                            .BackColor = If(.Enabled, mcntFPcolBColor(intKey), Color.Gainsboro)
                            .ForeColor = mcntFPcolFColor(intKey)
                        End With
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
                Case 6
                    mPbar.Visible = mcntFPintPbar(0) > 0
                    If mPbar.Visible Then
                        mPbar.Maximum = mcntFPintPbar(0)
                        mPbar.Value = Math.Min(mcntFPintPbar(1), mcntFPintPbar(0))
                    End If
            End Select
        End Sub

        ''' <summary>Raises cntFkey_Down for key intKey when that key is on.</summary>
        Public Sub cntFkey_Down_Chk(intKey As Integer)
            If intKey >= 1 AndAlso intKey <= 24 AndAlso mcntFPintF_FUNC(0) AndAlso mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub
    End Class

End Namespace

Namespace cntFkeyPanel86
    Public Class cntFkeyPanel86
        Inherits cntFkeyPanel.cntFkeyPanel
    End Class
End Namespace

Namespace cntHaedPanel

    ''' <summary>The title (0), program id (1), version (2) and three caption/value pairs (3 … 8).</summary>
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(8) As String
        Private ReadOnly mlblName(8) As Label

        Public Sub New()
            SuspendLayout()
            BackColor = Color.SteelBlue
            ForeColor = Color.White
            For intI As Integer = 0 To 8
                mlblName(intI) = New Label With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
                Controls.Add(mlblName(intI))
            Next
            mlblName(0).Font = New Font(Font.FontFamily, 20, FontStyle.Bold)
            mlblName(0).TextAlign = ContentAlignment.MiddleCenter
            ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim intRow As Integer = (Height - 8) \ 3
            mlblName(1).SetBounds(8, 4, 120, intRow)
            mlblName(2).SetBounds(8, 4 + intRow, 120, intRow)
            mlblName(0).SetBounds(130, 4, Width - 400, Height - 8)
            For intPair As Integer = 0 To 2
                mlblName(3 + intPair * 2).SetBounds(Width - 260, 4 + intPair * intRow, 100, intRow)
                mlblName(4 + intPair * 2).SetBounds(Width - 160, 4 + intPair * intRow, 150, intRow)
            Next
        End Sub

        Public Sub mcntHP_Init()
            For intI As Integer = 0 To 8
                mcntHP_NAME(intI) = ""
            Next
            mcntHP_Disp()
        End Sub

        Public Sub mcntHP_Disp()
            For intI As Integer = 0 To 8
                mlblName(intI).Text = mcntHP_NAME(intI)
            Next
        End Sub
    End Class

End Namespace

Namespace cntHaedPanel86
    Public Class cntHeadPanel86
        Inherits cntHaedPanel.cntHeadPanel
    End Class
End Namespace

Namespace NnsTextBox

    ''' <summary>
    ''' A TextBox with the suite's input settings: the numeric modes Confirm (value 1) and NumOnly take
    ''' digits only, NnsSelAll selects all on entry, NnsNextFocus moves on to the next control on Enter,
    ''' and an empty box takes NnsDefault when it is left.
    ''' </summary>
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            None = 0
            Any = 1
        End Enum

        Public Enum USE_MODE
            Normal = 0
            Confirm = 1
            NumOnly = 2
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If NnsMode <> USE_MODE.Normal AndAlso Not Char.IsControl(e.KeyChar) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>Enter moves on here, before the form's KeyPreview sees the key.</summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso NnsNextFocus Then Return FindForm().SelectNextControl(Me, True, True, True, True)
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If Text = "" Then Text = NnsDefault
            MyBase.OnLeave(e)
        End Sub
    End Class

End Namespace
