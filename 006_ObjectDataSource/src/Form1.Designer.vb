<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim CPULabel As System.Windows.Forms.Label
        Dim HDSpaceLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim RAMLabel As System.Windows.Forms.Label
        Dim SerialLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComputerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ComputerBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CPUTextBox = New System.Windows.Forms.TextBox()
        Me.HDSpaceTextBox = New System.Windows.Forms.TextBox()
        Me.ModelTextBox = New System.Windows.Forms.TextBox()
        Me.RAMTextBox = New System.Windows.Forms.TextBox()
        Me.SerialTextBox = New System.Windows.Forms.TextBox()
        Me.ComputerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CPULabel = New System.Windows.Forms.Label()
        HDSpaceLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        RAMLabel = New System.Windows.Forms.Label()
        SerialLabel = New System.Windows.Forms.Label()
        CType(Me.ComputerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ComputerBindingNavigator.SuspendLayout()
        CType(Me.ComputerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label1
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "In Stock Computers"
        'ComputerBindingNavigator
        Me.ComputerBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ComputerBindingNavigator.BindingSource = Me.ComputerBindingSource
        Me.ComputerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ComputerBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ComputerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ComputerBindingNavigatorSaveItem})
        Me.ComputerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ComputerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ComputerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ComputerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ComputerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ComputerBindingNavigator.Name = "ComputerBindingNavigator"
        Me.ComputerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ComputerBindingNavigator.Size = New System.Drawing.Size(292, 25)
        Me.ComputerBindingNavigator.TabIndex = 1
        Me.ComputerBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'ComputerBindingNavigatorSaveItem
        Me.ComputerBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ComputerBindingNavigatorSaveItem.Enabled = False
        Me.ComputerBindingNavigatorSaveItem.Image = CType(resources.GetObject("ComputerBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ComputerBindingNavigatorSaveItem.Name = "ComputerBindingNavigatorSaveItem"
        Me.ComputerBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ComputerBindingNavigatorSaveItem.Text = "Save Data"
        'CPULabel
        CPULabel.AutoSize = True
        CPULabel.Location = New System.Drawing.Point(63, 76)
        CPULabel.Name = "CPULabel"
        CPULabel.Size = New System.Drawing.Size(32, 13)
        CPULabel.TabIndex = 2
        CPULabel.Text = "CPU:"
        'CPUTextBox
        Me.CPUTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComputerBindingSource, "CPU", True))
        Me.CPUTextBox.Location = New System.Drawing.Point(126, 73)
        Me.CPUTextBox.Name = "CPUTextBox"
        Me.CPUTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPUTextBox.TabIndex = 3
        'HDSpaceLabel
        HDSpaceLabel.AutoSize = True
        HDSpaceLabel.Location = New System.Drawing.Point(63, 102)
        HDSpaceLabel.Name = "HDSpaceLabel"
        HDSpaceLabel.Size = New System.Drawing.Size(57, 13)
        HDSpaceLabel.TabIndex = 4
        HDSpaceLabel.Text = "HDSpace:"
        'HDSpaceTextBox
        Me.HDSpaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComputerBindingSource, "HDSpace", True))
        Me.HDSpaceTextBox.Location = New System.Drawing.Point(126, 99)
        Me.HDSpaceTextBox.Name = "HDSpaceTextBox"
        Me.HDSpaceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HDSpaceTextBox.TabIndex = 5
        'ModelLabel
        ModelLabel.AutoSize = True
        ModelLabel.Location = New System.Drawing.Point(63, 128)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(39, 13)
        ModelLabel.TabIndex = 6
        ModelLabel.Text = "Model:"
        'ModelTextBox
        Me.ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComputerBindingSource, "Model", True))
        Me.ModelTextBox.Location = New System.Drawing.Point(126, 125)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ModelTextBox.TabIndex = 7
        'RAMLabel
        RAMLabel.AutoSize = True
        RAMLabel.Location = New System.Drawing.Point(63, 154)
        RAMLabel.Name = "RAMLabel"
        RAMLabel.Size = New System.Drawing.Size(34, 13)
        RAMLabel.TabIndex = 8
        RAMLabel.Text = "RAM:"
        'RAMTextBox
        Me.RAMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComputerBindingSource, "RAM", True))
        Me.RAMTextBox.Location = New System.Drawing.Point(126, 151)
        Me.RAMTextBox.Name = "RAMTextBox"
        Me.RAMTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RAMTextBox.TabIndex = 9
        'SerialLabel
        SerialLabel.AutoSize = True
        SerialLabel.Location = New System.Drawing.Point(63, 180)
        SerialLabel.Name = "SerialLabel"
        SerialLabel.Size = New System.Drawing.Size(36, 13)
        SerialLabel.TabIndex = 10
        SerialLabel.Text = "Serial:"
        'SerialTextBox
        Me.SerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComputerBindingSource, "Serial", True))
        Me.SerialTextBox.Location = New System.Drawing.Point(126, 177)
        Me.SerialTextBox.Name = "SerialTextBox"
        Me.SerialTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SerialTextBox.TabIndex = 11
        'ComputerBindingSource
        Me.ComputerBindingSource.DataSource = GetType(Computer)
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 222)
        Me.Controls.Add(CPULabel)
        Me.Controls.Add(Me.CPUTextBox)
        Me.Controls.Add(HDSpaceLabel)
        Me.Controls.Add(Me.HDSpaceTextBox)
        Me.Controls.Add(ModelLabel)
        Me.Controls.Add(Me.ModelTextBox)
        Me.Controls.Add(RAMLabel)
        Me.Controls.Add(Me.RAMTextBox)
        Me.Controls.Add(SerialLabel)
        Me.Controls.Add(Me.SerialTextBox)
        Me.Controls.Add(Me.ComputerBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.ComputerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ComputerBindingNavigator.ResumeLayout(False)
        Me.ComputerBindingNavigator.PerformLayout()
        CType(Me.ComputerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComputerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComputerBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComputerBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CPUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HDSpaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RAMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialTextBox As System.Windows.Forms.TextBox

End Class
