<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_money = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.t_days = New System.Windows.Forms.TextBox
        Me.Ergebniss = New System.Windows.Forms.GroupBox
        Me.l_result = New System.Windows.Forms.Label
        Me.b_calc = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ergebniss.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Geld auf der BaW"
        '
        't_money
        '
        Me.t_money.Location = New System.Drawing.Point(139, 13)
        Me.t_money.Name = "t_money"
        Me.t_money.Size = New System.Drawing.Size(100, 20)
        Me.t_money.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tage"
        '
        't_days
        '
        Me.t_days.Location = New System.Drawing.Point(139, 45)
        Me.t_days.Name = "t_days"
        Me.t_days.Size = New System.Drawing.Size(100, 20)
        Me.t_days.TabIndex = 3
        '
        'Ergebniss
        '
        Me.Ergebniss.BackColor = System.Drawing.Color.Transparent
        Me.Ergebniss.Controls.Add(Me.l_result)
        Me.Ergebniss.Location = New System.Drawing.Point(12, 131)
        Me.Ergebniss.Name = "Ergebniss"
        Me.Ergebniss.Size = New System.Drawing.Size(256, 100)
        Me.Ergebniss.TabIndex = 4
        Me.Ergebniss.TabStop = False
        Me.Ergebniss.Text = "Ergebniss"
        '
        'l_result
        '
        Me.l_result.AutoSize = True
        Me.l_result.Location = New System.Drawing.Point(6, 16)
        Me.l_result.Name = "l_result"
        Me.l_result.Size = New System.Drawing.Size(118, 13)
        Me.l_result.TabIndex = 0
        Me.l_result.Text = "Noch nichts berrechnet"
        '
        'b_calc
        '
        Me.b_calc.Location = New System.Drawing.Point(9, 83)
        Me.b_calc.Name = "b_calc"
        Me.b_calc.Size = New System.Drawing.Size(230, 23)
        Me.b_calc.TabIndex = 5
        Me.b_calc.Text = "Rechne"
        Me.b_calc.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.b_calc)
        Me.GroupBox1.Controls.Add(Me.t_money)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.t_days)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 113)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(141, 234)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "(c) 2008 by Max Muster"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(279, 258)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Ergebniss)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "[VeldaVo] ZinsApp"
        Me.Ergebniss.ResumeLayout(False)
        Me.Ergebniss.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_money As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_days As System.Windows.Forms.TextBox
    Friend WithEvents Ergebniss As System.Windows.Forms.GroupBox
    Friend WithEvents l_result As System.Windows.Forms.Label
    Friend WithEvents b_calc As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
