''' <summary>
''' The controls of the main window and their layout: each list or value has a caption to its
''' left, in two columns of rows.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' Base car and what it comes with
    Friend WithEvents cboCar As New ComboBox
    Friend WithEvents lblCarPrice As New Label
    Friend WithEvents lblCarWeight As New Label
    Friend WithEvents lblArmor As New Label
    ' Running gear
    Friend WithEvents cboEngine As New ComboBox
    Friend WithEvents cboSusp As New ComboBox
    Friend WithEvents cboBrakes As New ComboBox
    Friend WithEvents cboTires As New ComboBox
    ' Weapon mounts
    Friend WithEvents cboFront1 As New ComboBox
    Friend WithEvents cboFront2 As New ComboBox
    Friend WithEvents cboFront3 As New ComboBox
    Friend WithEvents cboTurret1 As New ComboBox
    Friend WithEvents cboTurret2 As New ComboBox
    Friend WithEvents cboSide1 As New ComboBox
    Friend WithEvents cboSide2 As New ComboBox
    Friend WithEvents cboRear1 As New ComboBox
    Friend WithEvents cboRear2 As New ComboBox
    Friend WithEvents cboDrop1 As New ComboBox
    Friend WithEvents cboDrop2 As New ComboBox
    ' Accessories and totals
    Friend WithEvents cboAcc1 As New ComboBox
    Friend WithEvents cboAcc2 As New ComboBox
    Friend WithEvents lblTotalPrice As New Label
    Friend WithEvents lblTotalWeight As New Label

    Private Sub InitializeComponent()
        Me.Text = "DorneRix"
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.ClientSize = New Size(640, 344)

        Place(cboCar, "cboCar", "Car", 0, 0)
        Place(lblCarPrice, "lblCarPrice", "Car price", 0, 1)
        Place(lblCarWeight, "lblCarWeight", "Car weight", 0, 2)
        Place(lblArmor, "lblArmor", "Armour", 0, 3)
        Place(cboEngine, "cboEngine", "Engine", 0, 4)
        Place(cboSusp, "cboSusp", "Suspension", 0, 5)
        Place(cboBrakes, "cboBrakes", "Brakes", 0, 6)
        Place(cboTires, "cboTires", "Tyres", 0, 7)
        Place(cboAcc1, "cboAcc1", "Accessory 1", 0, 8)
        Place(cboAcc2, "cboAcc2", "Accessory 2", 0, 9)
        Place(lblTotalPrice, "lblTotalPrice", "Total price", 0, 10)
        Place(lblTotalWeight, "lblTotalWeight", "Total weight", 0, 11)

        Place(cboFront1, "cboFront1", "Front 1", 1, 0)
        Place(cboFront2, "cboFront2", "Front 2", 1, 1)
        Place(cboFront3, "cboFront3", "Front 3", 1, 2)
        Place(cboTurret1, "cboTurret1", "Turret 1", 1, 3)
        Place(cboTurret2, "cboTurret2", "Turret 2", 1, 4)
        Place(cboSide1, "cboSide1", "Side 1", 1, 5)
        Place(cboSide2, "cboSide2", "Side 2", 1, 6)
        Place(cboRear1, "cboRear1", "Rear 1", 1, 7)
        Place(cboRear2, "cboRear2", "Rear 2", 1, 8)
        Place(cboDrop1, "cboDrop1", "Dropper 1", 1, 9)
        Place(cboDrop2, "cboDrop2", "Dropper 2", 1, 10)
    End Sub

    ' Adds a control with its caption in column intCol, row intRow. Lists take no typing.
    Private Sub Place(ctl As Control, strName As String, strCaption As String, intCol As Integer, intRow As Integer)
        Dim lblCaption As New Label
        lblCaption.Text = strCaption
        lblCaption.SetBounds(intCol * 320 + 8, intRow * 28 + 11, 100, 20)
        ctl.Name = strName
        ctl.SetBounds(intCol * 320 + 110, intRow * 28 + 8, 200, 21)
        Dim cbo As ComboBox = TryCast(ctl, ComboBox)
        If cbo IsNot Nothing Then cbo.DropDownStyle = ComboBoxStyle.DropDownList
        Controls.Add(lblCaption)
        Controls.Add(ctl)
    End Sub
End Class
