<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrint_Label
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpProd = New System.Windows.Forms.DateTimePicker()
        Me.dtpScad = New System.Windows.Forms.DateTimePicker()
        Me.txtConserv = New System.Windows.Forms.TextBox()
        Me.txtLotto = New System.Windows.Forms.TextBox()
        Me.optLeft = New System.Windows.Forms.RadioButton()
        Me.optRight = New System.Windows.Forms.RadioButton()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Produzione"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Scadenza"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Conservazione"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Lotto"
        '
        'dtpProd
        '
        Me.dtpProd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpProd.Location = New System.Drawing.Point(110, 12)
        Me.dtpProd.Name = "dtpProd"
        Me.dtpProd.Size = New System.Drawing.Size(120, 20)
        Me.dtpProd.TabIndex = 0
        '
        'dtpScad
        '
        Me.dtpScad.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpScad.Location = New System.Drawing.Point(110, 38)
        Me.dtpScad.Name = "dtpScad"
        Me.dtpScad.Size = New System.Drawing.Size(120, 20)
        Me.dtpScad.TabIndex = 1
        '
        'txtConserv
        '
        Me.txtConserv.Location = New System.Drawing.Point(110, 64)
        Me.txtConserv.Name = "txtConserv"
        Me.txtConserv.Size = New System.Drawing.Size(220, 20)
        Me.txtConserv.TabIndex = 2
        '
        'txtLotto
        '
        Me.txtLotto.Location = New System.Drawing.Point(110, 90)
        Me.txtLotto.Name = "txtLotto"
        Me.txtLotto.Size = New System.Drawing.Size(120, 20)
        Me.txtLotto.TabIndex = 3
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Checked = True
        Me.optLeft.Location = New System.Drawing.Point(110, 118)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(62, 17)
        Me.optLeft.TabIndex = 4
        Me.optLeft.Text = "Sinistra"
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Location = New System.Drawing.Point(200, 118)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(55, 17)
        Me.optRight.TabIndex = 5
        Me.optRight.Text = "Destra"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(174, 150)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "&Print"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(255, 150)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "&Cancel"
        '
        'frmPrint_Label
        '
        Me.AcceptButton = Me.btnPrint
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(344, 186)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpProd)
        Me.Controls.Add(Me.dtpScad)
        Me.Controls.Add(Me.txtConserv)
        Me.Controls.Add(Me.txtLotto)
        Me.Controls.Add(Me.optLeft)
        Me.Controls.Add(Me.optRight)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrint_Label"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Label"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpProd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpScad As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtConserv As System.Windows.Forms.TextBox
    Friend WithEvents txtLotto As System.Windows.Forms.TextBox
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
