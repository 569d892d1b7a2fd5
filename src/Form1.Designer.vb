Option Strict On
Partial Public Class Form1

    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtBob As System.Windows.Forms.TextBox
    Friend WithEvents txtJim As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnWho As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label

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
    Private Sub InitializeComponent()
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.txtBob = New System.Windows.Forms.TextBox
        Me.txtJim = New System.Windows.Forms.TextBox
        Me.btnWho = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(40, 188)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(176, 182)
        Me.txtOut.TabIndex = 6
        Me.txtOut.Text = ""
        '
        'txtBob
        '
        Me.txtBob.Location = New System.Drawing.Point(176, 26)
        Me.txtBob.Name = "txtBob"
        Me.txtBob.Size = New System.Drawing.Size(40, 29)
        Me.txtBob.TabIndex = 0
        Me.txtBob.Text = ""
        Me.txtBob.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJim
        '
        Me.txtJim.Location = New System.Drawing.Point(176, 58)
        Me.txtJim.Name = "txtJim"
        Me.txtJim.Size = New System.Drawing.Size(40, 29)
        Me.txtJim.TabIndex = 1
        Me.txtJim.Text = ""
        Me.txtJim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnWho
        '
        Me.btnWho.Location = New System.Drawing.Point(40, 108)
        Me.btnWho.Name = "btnWho"
        Me.btnWho.Size = New System.Drawing.Size(176, 40)
        Me.btnWho.TabIndex = 2
        Me.btnWho.Text = "Who do you like?"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Bob's age:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Jim's age:"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(256, 397)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.btnWho, Me.Label1, Me.txtJim, Me.txtBob, Me.txtOut})
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "If ... Then ... Else statement"
        Me.ResumeLayout(False)

    End Sub

End Class
