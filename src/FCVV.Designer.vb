<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCVV
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim MontantVenduLabel As System.Windows.Forms.Label
        Dim CodeDLabel As System.Windows.Forms.Label
        Dim NumLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FCVV))
        Me.VenteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VenteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VenteBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.VenteDataGridView = New System.Windows.Forms.DataGridView()
        Me.MontantVenduTextBox = New System.Windows.Forms.TextBox()
        Me.CodeDTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NumTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        MontantVenduLabel = New System.Windows.Forms.Label()
        CodeDLabel = New System.Windows.Forms.Label()
        NumLabel = New System.Windows.Forms.Label()
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VenteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VenteBindingNavigator.SuspendLayout()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MontantVenduLabel
        '
        MontantVenduLabel.AutoSize = True
        MontantVenduLabel.Location = New System.Drawing.Point(634, 395)
        MontantVenduLabel.Name = "MontantVenduLabel"
        MontantVenduLabel.Size = New System.Drawing.Size(83, 13)
        MontantVenduLabel.TabIndex = 2
        MontantVenduLabel.Text = "Montant Vendu:"
        MontantVenduLabel.Visible = False
        '
        'CodeDLabel
        '
        CodeDLabel.AutoSize = True
        CodeDLabel.Location = New System.Drawing.Point(671, 369)
        CodeDLabel.Name = "CodeDLabel"
        CodeDLabel.Size = New System.Drawing.Size(46, 13)
        CodeDLabel.TabIndex = 4
        CodeDLabel.Text = "Code D:"
        CodeDLabel.Visible = False
        '
        'VenteBindingNavigator
        '
        Me.VenteBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.VenteBindingNavigator.BindingSource = Me.VenteBindingSource
        Me.VenteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VenteBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.VenteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.VenteBindingNavigatorSaveItem})
        Me.VenteBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VenteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VenteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VenteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VenteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VenteBindingNavigator.Name = "VenteBindingNavigator"
        Me.VenteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VenteBindingNavigator.Size = New System.Drawing.Size(850, 25)
        Me.VenteBindingNavigator.TabIndex = 0
        Me.VenteBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'VenteBindingNavigatorSaveItem
        '
        Me.VenteBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VenteBindingNavigatorSaveItem.Image = CType(resources.GetObject("VenteBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.VenteBindingNavigatorSaveItem.Name = "VenteBindingNavigatorSaveItem"
        Me.VenteBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.VenteBindingNavigatorSaveItem.Text = "Enregistrer les données"
        '
        'VenteDataGridView
        '
        Me.VenteDataGridView.AutoGenerateColumns = False
        Me.VenteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VenteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn18})
        Me.VenteDataGridView.DataSource = Me.VenteBindingSource
        Me.VenteDataGridView.Location = New System.Drawing.Point(27, 66)
        Me.VenteDataGridView.Name = "VenteDataGridView"
        Me.VenteDataGridView.Size = New System.Drawing.Size(600, 653)
        Me.VenteDataGridView.TabIndex = 1
        '
        'MontantVenduTextBox
        '
        Me.MontantVenduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "MontantVendu", True))
        Me.MontantVenduTextBox.Location = New System.Drawing.Point(723, 392)
        Me.MontantVenduTextBox.Name = "MontantVenduTextBox"
        Me.MontantVenduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MontantVenduTextBox.TabIndex = 3
        Me.MontantVenduTextBox.Visible = False
        '
        'CodeDTextBox
        '
        Me.CodeDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "CodeD", True))
        Me.CodeDTextBox.Location = New System.Drawing.Point(723, 366)
        Me.CodeDTextBox.Name = "CodeDTextBox"
        Me.CodeDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodeDTextBox.TabIndex = 5
        Me.CodeDTextBox.Visible = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(682, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 88)
        Me.Button1.TabIndex = 16
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(682, 515)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 98)
        Me.Button2.TabIndex = 15
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'NumLabel
        '
        NumLabel.AutoSize = True
        NumLabel.Location = New System.Drawing.Point(676, 445)
        NumLabel.Name = "NumLabel"
        NumLabel.Size = New System.Drawing.Size(32, 13)
        NumLabel.TabIndex = 16
        NumLabel.Text = "Num:"
        NumLabel.Visible = False
        '
        'NumTextBox
        '
        Me.NumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VenteBindingSource, "Num", True))
        Me.NumTextBox.Location = New System.Drawing.Point(714, 442)
        Me.NumTextBox.Name = "NumTextBox"
        Me.NumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NumTextBox.TabIndex = 17
        Me.NumTextBox.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Num"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Num"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Heure"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Heure"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "CodeD"
        Me.DataGridViewTextBoxColumn38.HeaderText = "CodeD"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "MontantVendu"
        Me.DataGridViewTextBoxColumn16.HeaderText = "MontantVendu"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MontantAcheté"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MontantAcheté"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn10.HeaderText = "CoursAppliqué"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ContreValDH"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ContreValDH"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ordre"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ordre"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'FCVV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(850, 786)
        Me.Controls.Add(NumLabel)
        Me.Controls.Add(Me.NumTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(CodeDLabel)
        Me.Controls.Add(Me.CodeDTextBox)
        Me.Controls.Add(MontantVenduLabel)
        Me.Controls.Add(Me.MontantVenduTextBox)
        Me.Controls.Add(Me.VenteDataGridView)
        Me.Controls.Add(Me.VenteBindingNavigator)
        Me.Name = "FCVV"
        Me.Text = "FCVV"
        CType(Me.VenteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VenteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VenteBindingNavigator.ResumeLayout(False)
        Me.VenteBindingNavigator.PerformLayout()
        CType(Me.VenteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VenteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VenteBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents VenteBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents VenteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MontantVenduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
