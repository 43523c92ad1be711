<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnPerson = New System.Windows.Forms.Button()
        Me.BtnFilm = New System.Windows.Forms.Button()
        Me.BtnSeller = New System.Windows.Forms.Button()
        Me.BtnGrov = New System.Windows.Forms.Button()
        Me.BtnProcess = New System.Windows.Forms.Button()
        Me.BtnProcessreciv = New System.Windows.Forms.Button()
        Me.BtnCd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnPerson
        '
        Me.BtnPerson.Location = New System.Drawing.Point(12, 12)
        Me.BtnPerson.Name = "BtnPerson"
        Me.BtnPerson.Size = New System.Drawing.Size(200, 32)
        Me.BtnPerson.TabIndex = 0
        Me.BtnPerson.Text = "اطلاعات مشتری"
        Me.BtnPerson.UseVisualStyleBackColor = True
        '
        'BtnFilm
        '
        Me.BtnFilm.Location = New System.Drawing.Point(12, 50)
        Me.BtnFilm.Name = "BtnFilm"
        Me.BtnFilm.Size = New System.Drawing.Size(200, 32)
        Me.BtnFilm.TabIndex = 1
        Me.BtnFilm.Text = "مشخصات فیلم"
        Me.BtnFilm.UseVisualStyleBackColor = True
        '
        'BtnSeller
        '
        Me.BtnSeller.Location = New System.Drawing.Point(12, 88)
        Me.BtnSeller.Name = "BtnSeller"
        Me.BtnSeller.Size = New System.Drawing.Size(200, 32)
        Me.BtnSeller.TabIndex = 2
        Me.BtnSeller.Text = "جدول فروشنده"
        Me.BtnSeller.UseVisualStyleBackColor = True
        '
        'BtnGrov
        '
        Me.BtnGrov.Location = New System.Drawing.Point(12, 126)
        Me.BtnGrov.Name = "BtnGrov"
        Me.BtnGrov.Size = New System.Drawing.Size(200, 32)
        Me.BtnGrov.TabIndex = 3
        Me.BtnGrov.Text = "مشخصات گرو"
        Me.BtnGrov.UseVisualStyleBackColor = True
        '
        'BtnProcess
        '
        Me.BtnProcess.Location = New System.Drawing.Point(12, 164)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(200, 32)
        Me.BtnProcess.TabIndex = 4
        Me.BtnProcess.Text = "کرایه سی دی"
        Me.BtnProcess.UseVisualStyleBackColor = True
        '
        'BtnProcessreciv
        '
        Me.BtnProcessreciv.Location = New System.Drawing.Point(12, 202)
        Me.BtnProcessreciv.Name = "BtnProcessreciv"
        Me.BtnProcessreciv.Size = New System.Drawing.Size(200, 32)
        Me.BtnProcessreciv.TabIndex = 5
        Me.BtnProcessreciv.Text = "برگشت فیلم"
        Me.BtnProcessreciv.UseVisualStyleBackColor = True
        '
        'BtnCd
        '
        Me.BtnCd.Location = New System.Drawing.Point(12, 240)
        Me.BtnCd.Name = "BtnCd"
        Me.BtnCd.Size = New System.Drawing.Size(200, 32)
        Me.BtnCd.TabIndex = 6
        Me.BtnCd.Text = "گزارش از سی دی ها "
        Me.BtnCd.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 278)
        Me.Controls.Add(Me.BtnPerson)
        Me.Controls.Add(Me.BtnFilm)
        Me.Controls.Add(Me.BtnSeller)
        Me.Controls.Add(Me.BtnGrov)
        Me.Controls.Add(Me.BtnProcess)
        Me.Controls.Add(Me.BtnProcessreciv)
        Me.Controls.Add(Me.BtnCd)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "cdcloop"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnPerson As System.Windows.Forms.Button
    Friend WithEvents BtnFilm As System.Windows.Forms.Button
    Friend WithEvents BtnSeller As System.Windows.Forms.Button
    Friend WithEvents BtnGrov As System.Windows.Forms.Button
    Friend WithEvents BtnProcess As System.Windows.Forms.Button
    Friend WithEvents BtnProcessreciv As System.Windows.Forms.Button
    Friend WithEvents BtnCd As System.Windows.Forms.Button
End Class
