<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmBagels
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CboBagels = New System.Windows.Forms.ComboBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnRemove = New System.Windows.Forms.Button()
        Me.BtnClearList = New System.Windows.Forms.Button()
        Me.BtnDisplayCount = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.StsDN = New System.Windows.Forms.StatusStrip()
        Me.TstsDN = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LstBagels = New System.Windows.Forms.ListBox()
        Me.LblNewBagel = New System.Windows.Forms.Label()
        Me.LblBagelNumbOutp = New System.Windows.Forms.Label()
        Me.LblBagelNumb = New System.Windows.Forms.Label()
        Me.StsDN.SuspendLayout()
        Me.SuspendLayout()
        '
        'CboBagels
        '
        Me.CboBagels.FormattingEnabled = True
        Me.CboBagels.Location = New System.Drawing.Point(227, 35)
        Me.CboBagels.Name = "CboBagels"
        Me.CboBagels.Size = New System.Drawing.Size(84, 21)
        Me.CboBagels.TabIndex = 0
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(69, 197)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(90, 34)
        Me.BtnAdd.TabIndex = 1
        Me.BtnAdd.Text = "Add Bagel"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'BtnRemove
        '
        Me.BtnRemove.Location = New System.Drawing.Point(165, 197)
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.Size = New System.Drawing.Size(89, 34)
        Me.BtnRemove.TabIndex = 2
        Me.BtnRemove.Text = "&Remove Bagel"
        Me.BtnRemove.UseVisualStyleBackColor = True
        '
        'BtnClearList
        '
        Me.BtnClearList.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClearList.Location = New System.Drawing.Point(69, 237)
        Me.BtnClearList.Name = "BtnClearList"
        Me.BtnClearList.Size = New System.Drawing.Size(90, 39)
        Me.BtnClearList.TabIndex = 3
        Me.BtnClearList.Text = "Clear Bagel List"
        Me.BtnClearList.UseVisualStyleBackColor = True
        '
        'BtnDisplayCount
        '
        Me.BtnDisplayCount.Location = New System.Drawing.Point(165, 237)
        Me.BtnDisplayCount.Name = "BtnDisplayCount"
        Me.BtnDisplayCount.Size = New System.Drawing.Size(89, 39)
        Me.BtnDisplayCount.TabIndex = 4
        Me.BtnDisplayCount.Text = "&Display Bagel Count"
        Me.BtnDisplayCount.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(127, 292)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(69, 28)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.Text = "&Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'StsDN
        '
        Me.StsDN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TstsDN})
        Me.StsDN.Location = New System.Drawing.Point(0, 326)
        Me.StsDN.Name = "StsDN"
        Me.StsDN.Size = New System.Drawing.Size(323, 22)
        Me.StsDN.TabIndex = 7
        '
        'TstsDN
        '
        Me.TstsDN.Name = "TstsDN"
        Me.TstsDN.Size = New System.Drawing.Size(0, 17)
        '
        'LstBagels
        '
        Me.LstBagels.FormattingEnabled = True
        Me.LstBagels.Location = New System.Drawing.Point(12, 35)
        Me.LstBagels.Name = "LstBagels"
        Me.LstBagels.Size = New System.Drawing.Size(123, 108)
        Me.LstBagels.TabIndex = 6
        '
        'LblNewBagel
        '
        Me.LblNewBagel.AutoSize = True
        Me.LblNewBagel.Location = New System.Drawing.Point(162, 38)
        Me.LblNewBagel.Name = "LblNewBagel"
        Me.LblNewBagel.Size = New System.Drawing.Size(62, 13)
        Me.LblNewBagel.TabIndex = 8
        Me.LblNewBagel.Text = "New Bagel:"
        '
        'LblBagelNumbOutp
        '
        Me.LblBagelNumbOutp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBagelNumbOutp.Location = New System.Drawing.Point(259, 96)
        Me.LblBagelNumbOutp.Name = "LblBagelNumbOutp"
        Me.LblBagelNumbOutp.Size = New System.Drawing.Size(27, 21)
        Me.LblBagelNumbOutp.TabIndex = 10
        '
        'LblBagelNumb
        '
        Me.LblBagelNumb.AutoSize = True
        Me.LblBagelNumb.Location = New System.Drawing.Point(162, 96)
        Me.LblBagelNumb.Name = "LblBagelNumb"
        Me.LblBagelNumb.Size = New System.Drawing.Size(94, 13)
        Me.LblBagelNumb.TabIndex = 9
        Me.LblBagelNumb.Text = "Number of Bagels:"
        '
        'FrmBagels
        '
        Me.AcceptButton = Me.BtnAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClearList
        Me.ClientSize = New System.Drawing.Size(323, 348)
        Me.Controls.Add(Me.LblBagelNumb)
        Me.Controls.Add(Me.LblBagelNumbOutp)
        Me.Controls.Add(Me.LblNewBagel)
        Me.Controls.Add(Me.LstBagels)
        Me.Controls.Add(Me.StsDN)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnDisplayCount)
        Me.Controls.Add(Me.BtnClearList)
        Me.Controls.Add(Me.BtnRemove)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.CboBagels)
        Me.Name = "FrmBagels"
        Me.Text = "Bagel Emporium"
        Me.StsDN.ResumeLayout(False)
        Me.StsDN.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CboBagels As ComboBox
    Friend WithEvents BtnAdd As Button
    Friend WithEvents BtnRemove As Button
    Friend WithEvents BtnClearList As Button
    Friend WithEvents BtnDisplayCount As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents StsDN As StatusStrip
    Friend WithEvents TstsDN As ToolStripStatusLabel
    Friend WithEvents LstBagels As ListBox
    Friend WithEvents LblNewBagel As Label
    Friend WithEvents LblBagelNumbOutp As Label
    Friend WithEvents LblBagelNumb As Label
End Class
