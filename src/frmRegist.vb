''' <summary>ライセンス情報: プログラム名、バージョン、登録の状態 (登録されていなければお試し版)</summary>
Friend Class frmRegist
    Inherits System.Windows.Forms.Form
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

    ''' <summary>
    ''' Builds the three labels and the OK button in code. The button's DialogResult closes the
    ''' dialog when it is shown modally, and AcceptButton lets Enter press it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        lblTitle = New System.Windows.Forms.Label With {.Location = New System.Drawing.Point(16, 16), .Size = New System.Drawing.Size(300, 20)}
        lblVersion = New System.Windows.Forms.Label With {.Location = New System.Drawing.Point(16, 44), .Size = New System.Drawing.Size(300, 20)}
        lblState = New System.Windows.Forms.Label With {.Location = New System.Drawing.Point(16, 72), .Size = New System.Drawing.Size(300, 20)}
        btnOK = New System.Windows.Forms.Button With {.Location = New System.Drawing.Point(241, 104), .Size = New System.Drawing.Size(75, 27), .Text = "OK", .DialogResult = System.Windows.Forms.DialogResult.OK}
        Me.Controls.AddRange(New System.Windows.Forms.Control() {lblTitle, lblVersion, lblState, btnOK})
        Me.AcceptButton = btnOK
        Me.ClientSize = New System.Drawing.Size(332, 143)
        ' Character set 128 selects the Shift-JIS GDI set for the Japanese text.
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ライセンス情報"
    End Sub

    Private Sub frmRegist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        ' Shows major, minor and build numbers; the revision number is left out.
        lblVersion.Text = "Ver. " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        ' pOtameshi decides between the trial text and the registered text.
        lblState.Text = If(pOtameshi, "お試し版 (ライセンス未登録)", "ライセンス登録済み")
    End Sub
End Class
