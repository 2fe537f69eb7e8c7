<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Parent = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TTamil = New VelvoVex.Tamiltxt
        Me.LPhone = New System.Windows.Forms.Label
        Me.TPhone = New System.Windows.Forms.TextBox
        Me.LCity = New System.Windows.Forms.Label
        Me.TCity = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TGSTIN = New System.Windows.Forms.TextBox
        Me.LBalance = New System.Windows.Forms.Label
        Me.TBalance = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 256)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 14
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Store"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group"
        '
        'Parent
        '
        Me.Parent.Location = New System.Drawing.Point(109, 20)
        Me.Parent.Name = "Parent"
        Me.Parent.Size = New System.Drawing.Size(273, 20)
        Me.Parent.TabIndex = 1
        Me.Parent.Text = "Customers"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'TName
        '
        Me.TName.Location = New System.Drawing.Point(109, 52)
        Me.TName.Name = "TName"
        Me.TName.Size = New System.Drawing.Size(273, 20)
        Me.TName.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(47, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Tamil"
        '
        'TTamil
        '
        Me.TTamil.Location = New System.Drawing.Point(109, 84)
        Me.TTamil.Name = "TTamil"
        Me.TTamil.Size = New System.Drawing.Size(273, 20)
        Me.TTamil.TabIndex = 5
        '
        'LPhone
        '
        Me.LPhone.AutoSize = True
        Me.LPhone.Location = New System.Drawing.Point(47, 119)
        Me.LPhone.Name = "LPhone"
        Me.LPhone.Size = New System.Drawing.Size(38, 13)
        Me.LPhone.TabIndex = 6
        Me.LPhone.Text = "Phone"
        '
        'TPhone
        '
        Me.TPhone.Location = New System.Drawing.Point(109, 116)
        Me.TPhone.Name = "TPhone"
        Me.TPhone.Size = New System.Drawing.Size(273, 20)
        Me.TPhone.TabIndex = 7
        '
        'LCity
        '
        Me.LCity.AutoSize = True
        Me.LCity.Location = New System.Drawing.Point(47, 151)
        Me.LCity.Name = "LCity"
        Me.LCity.Size = New System.Drawing.Size(24, 13)
        Me.LCity.TabIndex = 8
        Me.LCity.Text = "City"
        '
        'TCity
        '
        Me.TCity.Location = New System.Drawing.Point(109, 148)
        Me.TCity.Name = "TCity"
        Me.TCity.Size = New System.Drawing.Size(273, 20)
        Me.TCity.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(47, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "GSTIN"
        '
        'TGSTIN
        '
        Me.TGSTIN.Location = New System.Drawing.Point(109, 180)
        Me.TGSTIN.Name = "TGSTIN"
        Me.TGSTIN.Size = New System.Drawing.Size(273, 20)
        Me.TGSTIN.TabIndex = 11
        '
        'LBalance
        '
        Me.LBalance.AutoSize = True
        Me.LBalance.Location = New System.Drawing.Point(47, 215)
        Me.LBalance.Name = "LBalance"
        Me.LBalance.Size = New System.Drawing.Size(46, 13)
        Me.LBalance.TabIndex = 12
        Me.LBalance.Text = "Balance"
        '
        'TBalance
        '
        Me.TBalance.Location = New System.Drawing.Point(109, 212)
        Me.TBalance.Name = "TBalance"
        Me.TBalance.Size = New System.Drawing.Size(273, 20)
        Me.TBalance.TabIndex = 13
        '
        'frmCustomer
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 297)
        Me.Controls.Add(Me.TBalance)
        Me.Controls.Add(Me.LBalance)
        Me.Controls.Add(Me.TGSTIN)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TCity)
        Me.Controls.Add(Me.LCity)
        Me.Controls.Add(Me.TPhone)
        Me.Controls.Add(Me.LPhone)
        Me.Controls.Add(Me.TTamil)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Parent)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Customer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ' Shadows Form.Parent: callers set Parent.Text, the group stored in Customer.Parent.
    Friend Shadows WithEvents Parent As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TTamil As VelvoVex.Tamiltxt
    Friend WithEvents LPhone As System.Windows.Forms.Label
    Friend WithEvents TPhone As System.Windows.Forms.TextBox
    Friend WithEvents LCity As System.Windows.Forms.Label
    Friend WithEvents TCity As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TGSTIN As System.Windows.Forms.TextBox
    Friend WithEvents LBalance As System.Windows.Forms.Label
    Friend WithEvents TBalance As System.Windows.Forms.TextBox

End Class
