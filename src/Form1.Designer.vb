<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.c1dockingtab_sub = New C1.Win.C1Command.C1DockingTab()
        Me.c1dockingtab_sub_page1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Button1 = New C1.Win.C1Input.C1Button()
        Me.c1dockingtab_sub_page2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.C1Button2 = New C1.Win.C1Input.C1Button()
        Me.c1dockingtab_main = New C1.Win.C1Command.C1DockingTab()
        Me.c1dockingtab_main_page1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Label1 = New C1.Win.C1Input.C1Label()
        CType(Me.c1dockingtab_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c1dockingtab_sub.SuspendLayout()
        CType(Me.C1Button1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c1dockingtab_sub_page2.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Button2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c1dockingtab_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.c1dockingtab_main.SuspendLayout()
        Me.c1dockingtab_main_page1.SuspendLayout()
        CType(Me.C1Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'c1dockingtab_sub
        '
        Me.c1dockingtab_sub.Controls.Add(Me.c1dockingtab_sub_page1)
        Me.c1dockingtab_sub.Controls.Add(Me.c1dockingtab_sub_page2)
        Me.c1dockingtab_sub.Location = New System.Drawing.Point(23, 15)
        Me.c1dockingtab_sub.Name = "c1dockingtab_sub"
        Me.c1dockingtab_sub.SelectedIndex = 1
        Me.c1dockingtab_sub.Size = New System.Drawing.Size(354, 288)
        Me.c1dockingtab_sub.TabIndex = 2
        Me.c1dockingtab_sub.TabsSpacing = 5
        Me.c1dockingtab_sub.TabStyle = C1.Win.C1Command.TabStyleEnum.VS2012
        Me.c1dockingtab_sub.VisualStyle = C1.Win.C1Command.VisualStyle.Office2007Blue
        Me.c1dockingtab_sub.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Blue
        '
        'c1dockingtab_sub_page1
        '
        Me.c1dockingtab_sub_page1.Location = New System.Drawing.Point(1, 24)
        Me.c1dockingtab_sub_page1.Name = "c1dockingtab_sub_page1"
        Me.c1dockingtab_sub_page1.Size = New System.Drawing.Size(352, 263)
        Me.c1dockingtab_sub_page1.TabIndex = 0
        Me.c1dockingtab_sub_page1.Text = "Page1"
        '
        'C1Button1
        '
        Me.C1Button1.Location = New System.Drawing.Point(56, 446)
        Me.C1Button1.Name = "C1Button1"
        Me.C1Button1.Size = New System.Drawing.Size(190, 49)
        Me.C1Button1.TabIndex = 3
        Me.C1Button1.Text = "put grid in tab2"
        Me.C1Button1.UseVisualStyleBackColor = True
        '
        'c1dockingtab_sub_page2
        '
        Me.c1dockingtab_sub_page2.Controls.Add(Me.C1FlexGrid1)
        Me.c1dockingtab_sub_page2.Location = New System.Drawing.Point(1, 24)
        Me.c1dockingtab_sub_page2.Name = "c1dockingtab_sub_page2"
        Me.c1dockingtab_sub_page2.Size = New System.Drawing.Size(352, 263)
        Me.c1dockingtab_sub_page2.TabIndex = 1
        Me.c1dockingtab_sub_page2.Text = "Page2"
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.ColumnInfo = "10,1,0,0,0,95,Columns:"
        Me.C1FlexGrid1.Location = New System.Drawing.Point(28, 24)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.DefaultSize = 19
        Me.C1FlexGrid1.Size = New System.Drawing.Size(299, 190)
        Me.C1FlexGrid1.TabIndex = 0
        '
        'C1Button2
        '
        Me.C1Button2.Location = New System.Drawing.Point(267, 446)
        Me.C1Button2.Name = "C1Button2"
        Me.C1Button2.Size = New System.Drawing.Size(190, 49)
        Me.C1Button2.TabIndex = 4
        Me.C1Button2.Text = "put grid out"
        Me.C1Button2.UseVisualStyleBackColor = True
        '
        'c1dockingtab_main
        '
        Me.c1dockingtab_main.Controls.Add(Me.c1dockingtab_main_page1)
        Me.c1dockingtab_main.Location = New System.Drawing.Point(12, 12)
        Me.c1dockingtab_main.Name = "c1dockingtab_main"
        Me.c1dockingtab_main.Size = New System.Drawing.Size(844, 428)
        Me.c1dockingtab_main.TabIndex = 5
        Me.c1dockingtab_main.TabsSpacing = 0
        '
        'c1dockingtab_main_page1
        '
        Me.c1dockingtab_main_page1.Controls.Add(Me.c1dockingtab_sub)
        Me.c1dockingtab_main_page1.Location = New System.Drawing.Point(1, 24)
        Me.c1dockingtab_main_page1.Name = "c1dockingtab_main_page1"
        Me.c1dockingtab_main_page1.Size = New System.Drawing.Size(842, 403)
        Me.c1dockingtab_main_page1.TabIndex = 0
        Me.c1dockingtab_main_page1.Text = "Page1"
        '
        'C1Label1
        '
        Me.C1Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1Label1.Location = New System.Drawing.Point(38, 533)
        Me.C1Label1.Name = "C1Label1"
        Me.C1Label1.Size = New System.Drawing.Size(430, 148)
        Me.C1Label1.TabIndex = 6
        Me.C1Label1.Tag = Nothing
        Me.C1Label1.Value = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 706)
        Me.Controls.Add(Me.C1Label1)
        Me.Controls.Add(Me.c1dockingtab_main)
        Me.Controls.Add(Me.C1Button2)
        Me.Controls.Add(Me.C1Button1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.c1dockingtab_sub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c1dockingtab_sub.ResumeLayout(False)
        CType(Me.C1Button1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c1dockingtab_sub_page2.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Button2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1dockingtab_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.c1dockingtab_main.ResumeLayout(False)
        Me.c1dockingtab_main_page1.ResumeLayout(False)
        CType(Me.C1Label1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents c1dockingtab_sub As C1.Win.C1Command.C1DockingTab
    Friend WithEvents c1dockingtab_sub_page1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents c1dockingtab_sub_page2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1Button1 As C1.Win.C1Input.C1Button
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1Button2 As C1.Win.C1Input.C1Button
    Friend WithEvents c1dockingtab_main As C1.Win.C1Command.C1DockingTab
    Friend WithEvents c1dockingtab_main_page1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1Label1 As C1.Win.C1Input.C1Label
End Class
