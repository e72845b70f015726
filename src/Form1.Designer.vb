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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Betegfelvétel")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Onkológia")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sebészet")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ultrahang")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("A épület", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Szemészet")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nőgyógyászat")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Urológia")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("B épület", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ady", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node16")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node17")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("B épület", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node18")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node19")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("C épület", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15})
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Csepel", New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ultrahang")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nőgyógyászat")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Szemészet")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fizikó")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gyál", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19, TreeNode20, TreeNode21})
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pénzügy")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Munkaügy")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Humán")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("D épület", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24, TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Anyaggadálkodás")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Neurológia")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Szemészet")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fül-Orr-Gége")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Urológia")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gasztro")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("H épület", New System.Windows.Forms.TreeNode() {TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32})
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Informatika")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Leltárcsoport")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Orvos és Műszergazd")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("N épület", New System.Windows.Forms.TreeNode() {TreeNode34, TreeNode35, TreeNode36})
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Műszak")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ellátási osztály")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Faház", New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("I. Pszichiátria")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("II. Pszichiátria")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("III. Pszichiátria")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("III. Bel.")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("E épület", New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Élelmezés")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mosoda")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M-E épület", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47})
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rentalix", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode33, TreeNode37, TreeNode40, TreeNode45, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rentalix Ferenc Kórház", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode17, TreeNode22, TreeNode49})
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TreeView1.FullRowSelect = True
        Me.TreeView1.Location = New System.Drawing.Point(13, 83)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node7"
        TreeNode1.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode1.Text = "Betegfelvétel"
        TreeNode2.Name = "Node8"
        TreeNode2.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode2.Text = "Onkológia"
        TreeNode3.Name = "Node9"
        TreeNode3.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode3.Text = "Sebészet"
        TreeNode4.Name = "Node10"
        TreeNode4.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode4.Text = "Ultrahang"
        TreeNode4.ToolTipText = "Ultrahang"
        TreeNode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TreeNode5.Name = "Node5"
        TreeNode5.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode5.Text = "A épület"
        TreeNode6.Name = "Node11"
        TreeNode6.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode6.Text = "Szemészet"
        TreeNode7.Name = "Node12"
        TreeNode7.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode7.Text = "Nőgyógyászat"
        TreeNode8.Name = "Node13"
        TreeNode8.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode8.Text = "Urológia"
        TreeNode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TreeNode9.ForeColor = System.Drawing.Color.Black
        TreeNode9.Name = "Node6"
        TreeNode9.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode9.Text = "B épület"
        TreeNode10.Name = "Node1"
        TreeNode10.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode10.Text = "Ady"
        TreeNode11.Name = "Node16"
        TreeNode11.Text = "Node16"
        TreeNode12.Name = "Node17"
        TreeNode12.Text = "Node17"
        TreeNode13.Name = "Node14"
        TreeNode13.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode13.Text = "B épület"
        TreeNode14.Name = "Node18"
        TreeNode14.Text = "Node18"
        TreeNode15.Name = "Node19"
        TreeNode15.Text = "Node19"
        TreeNode16.Name = "Node15"
        TreeNode16.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode16.Text = "C épület"
        TreeNode17.Name = "Node2"
        TreeNode17.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode17.Text = "Csepel"
        TreeNode18.Name = "Node20"
        TreeNode18.Text = "Ultrahang"
        TreeNode19.Name = "Node21"
        TreeNode19.Text = "Nőgyógyászat"
        TreeNode20.Name = "Node22"
        TreeNode20.Text = "Szemészet"
        TreeNode21.Name = "Node23"
        TreeNode21.Text = "Fizikó"
        TreeNode22.Name = "Node3"
        TreeNode22.Text = "Gyál"
        TreeNode23.Name = "Node30"
        TreeNode23.Text = "Pénzügy"
        TreeNode24.Name = "Node31"
        TreeNode24.Text = "Munkaügy"
        TreeNode25.Name = "Node32"
        TreeNode25.Text = "Humán"
        TreeNode26.Name = "Node24"
        TreeNode26.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode26.Text = "D épület"
        TreeNode27.Name = "Node37"
        TreeNode27.Text = "Anyaggadálkodás"
        TreeNode28.Name = "Node33"
        TreeNode28.Text = "Neurológia"
        TreeNode29.Name = "Node34"
        TreeNode29.Text = "Szemészet"
        TreeNode30.Name = "Node35"
        TreeNode30.Text = "Fül-Orr-Gége"
        TreeNode31.Name = "Node36"
        TreeNode31.Text = "Urológia"
        TreeNode32.Name = "Node38"
        TreeNode32.Text = "Gasztro"
        TreeNode33.Name = "Node25"
        TreeNode33.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode33.Text = "H épület"
        TreeNode34.Name = "Node39"
        TreeNode34.Text = "Informatika"
        TreeNode35.Name = "Node40"
        TreeNode35.Text = "Leltárcsoport"
        TreeNode36.Name = "Node41"
        TreeNode36.Text = "Orvos és Műszergazd"
        TreeNode37.Name = "Node26"
        TreeNode37.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode37.Text = "N épület"
        TreeNode38.Name = "Node42"
        TreeNode38.Text = "Műszak"
        TreeNode39.Name = "Node43"
        TreeNode39.Text = "Ellátási osztály"
        TreeNode40.Name = "Node27"
        TreeNode40.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TreeNode40.Text = "Faház"
        TreeNode41.Name = "Node44"
        TreeNode41.Text = "I. Pszichiátria"
        TreeNode42.Name = "Node45"
        TreeNode42.Text = "II. Pszichiátria"
        TreeNode43.Name = "Node46"
        TreeNode43.Text = "III. Pszichiátria"
        TreeNode44.Name = "Node47"
        TreeNode44.Text = "III. Bel."
        TreeNode45.Name = "Node28"
        TreeNode45.Text = "E épület"
        TreeNode46.Name = "Node48"
        TreeNode46.Text = "Élelmezés"
        TreeNode47.Name = "Node49"
        TreeNode47.Text = "Mosoda"
        TreeNode48.Name = "Node29"
        TreeNode48.Text = "M-E épület"
        TreeNode49.Name = "Node4"
        TreeNode49.Text = "Rentalix"
        TreeNode50.Name = "Node0"
        TreeNode50.Text = "Rentalix Ferenc Kórház"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode50})
        Me.TreeView1.Size = New System.Drawing.Size(263, 548)
        Me.TreeView1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1205, 643)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView

End Class
