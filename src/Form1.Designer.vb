Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblmoves As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents txtY As System.Windows.Forms.TextBox
    Friend WithEvents btnMove As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblmoves = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtX = New System.Windows.Forms.TextBox
        Me.txtY = New System.Windows.Forms.TextBox
        Me.btnMove = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblmoves
        '
        Me.lblmoves.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblmoves.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblmoves.Location = New System.Drawing.Point(0, 0)
        Me.lblmoves.Name = "lblmoves"
        Me.lblmoves.Size = New System.Drawing.Size(176, 48)
        Me.lblmoves.TabIndex = 0
        Me.lblmoves.Text = "{X=0,Y=0}"
        Me.lblmoves.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 485)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "X:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(264, 485)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 23)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Y:"
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(72, 479)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(64, 34)
        Me.txtX.TabIndex = 3
        Me.txtX.Text = ""
        '
        'txtY
        '
        Me.txtY.Location = New System.Drawing.Point(304, 479)
        Me.txtY.Name = "txtY"
        Me.txtY.Size = New System.Drawing.Size(64, 34)
        Me.txtY.TabIndex = 4
        Me.txtY.Text = ""
        '
        'btnMove
        '
        Me.btnMove.Location = New System.Drawing.Point(520, 464)
        Me.btnMove.Name = "btnMove"
        Me.btnMove.Size = New System.Drawing.Size(75, 64)
        Me.btnMove.TabIndex = 5
        Me.btnMove.Text = "Move It"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(11, 27)
        Me.ClientSize = New System.Drawing.Size(640, 555)
        Me.Controls.Add(Me.btnMove)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.txtX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblmoves)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "Upper-left point location"
        Me.ResumeLayout(False)

    End Sub

End Class
