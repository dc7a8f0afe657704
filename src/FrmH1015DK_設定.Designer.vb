<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmH1015DK_設定
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'Windows フォーム デザイナは Dispose() メソッドを必要とします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer 'メモ: 以下の
    'プロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.SuspendLayout()
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 480)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(796, 99)
        Me.CntFP.TabIndex = 0
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(800, 80)
        Me.CntHP.TabIndex = 1
        '
        'FrmH1015DK_設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 573)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "FrmMT1207_設定"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Frm設定"
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel

End Class
