''' <summary>
''' The main window: pick a base car, its running gear, weapons and accessories, and see the total
''' price and weight. It reads the catalogues straight from the arrays in startup.
''' </summary>
Partial Public Class frmMain

    ' The chosen base car, a copy of Cars(i).
    Private sChosenCar As sCar
    ' The turret lists hold only "none" and the weapons with boolTurret set, so this maps each
    ' turret list position to its index in Projectiles.
    Private lstTurret As New List(Of Integer)

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To UBound(Cars)
            cboCar.Items.Add(Cars(i).strName)
        Next
        For i = 0 To UBound(Eng)
            cboEngine.Items.Add(Eng(i).strName)
            cboSusp.Items.Add(Susp(i).strName)
            cboBrakes.Items.Add(Brakes(i).strName)
            cboTires.Items.Add(Tires(i).strName)
        Next
        For i = 0 To UBound(Projectiles)
            For Each cbo As ComboBox In PlainMounts()
                cbo.Items.Add(Projectiles(i).strName)
            Next
            ' Entry 0 is "none", which a turret may hold too.
            If i = 0 OrElse Projectiles(i).boolTurret Then
                lstTurret.Add(i)
                cboTurret1.Items.Add(Projectiles(i).strName)
                cboTurret2.Items.Add(Projectiles(i).strName)
            End If
        Next
        For i = 0 To UBound(Droppers)
            cboDrop1.Items.Add(Droppers(i).strName)
            cboDrop2.Items.Add(Droppers(i).strName)
        Next
        For i = 0 To UBound(Acc)
            cboAcc1.Items.Add(Acc(i).strName)
            cboAcc2.Items.Add(Acc(i).strName)
        Next

        ' Every list starts on entry 0; the car goes last, so the totals are worked out once.
        For Each ctl As Control In Controls
            If TypeOf ctl Is ComboBox AndAlso ctl IsNot cboCar Then CType(ctl, ComboBox).SelectedIndex = 0
        Next
        cboCar.SelectedIndex = 0
    End Sub

    ' The mounts that list every projectile.
    Private Function PlainMounts() As ComboBox()
        Return New ComboBox() {cboFront1, cboFront2, cboFront3, cboSide1, cboSide2, cboRear1, cboRear2}
    End Function

    Private Sub cboCar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCar.SelectedIndexChanged
        sChosenCar = Cars(cboCar.SelectedIndex)
        lblCarPrice.Text = CStr(sChosenCar.intPrice)
        lblCarWeight.Text = CStr(sChosenCar.intWeight)
        lblArmor.Text = sChosenCar.intArmor & " (minimum " & sChosenCar.intMinArmor & ")"
        SetMounts(sChosenCar.intFweapons, cboFront1, cboFront2, cboFront3)
        SetMounts(sChosenCar.intTweapons, cboTurret1, cboTurret2)
        SetMounts(sChosenCar.intSweapons, cboSide1, cboSide2)
        SetMounts(sChosenCar.intRweapons, cboRear1, cboRear2)
        SetMounts(sChosenCar.intDweapons, cboDrop1, cboDrop2)
        CalcTotals(sender, e)
    End Sub

    ' Enables the first intCount mounts; the rest are disabled and set back to "none".
    Private Sub SetMounts(intCount As Integer, ParamArray cboMounts() As ComboBox)
        For i As Integer = 0 To UBound(cboMounts)
            cboMounts(i).Enabled = i < intCount
            If i >= intCount Then cboMounts(i).SelectedIndex = 0
        Next
    End Sub

    Private Sub CalcTotals(sender As Object, e As EventArgs) Handles cboEngine.SelectedIndexChanged,
            cboSusp.SelectedIndexChanged, cboBrakes.SelectedIndexChanged, cboTires.SelectedIndexChanged,
            cboFront1.SelectedIndexChanged, cboFront2.SelectedIndexChanged, cboFront3.SelectedIndexChanged,
            cboTurret1.SelectedIndexChanged, cboTurret2.SelectedIndexChanged,
            cboSide1.SelectedIndexChanged, cboSide2.SelectedIndexChanged,
            cboRear1.SelectedIndexChanged, cboRear2.SelectedIndexChanged,
            cboDrop1.SelectedIndexChanged, cboDrop2.SelectedIndexChanged,
            cboAcc1.SelectedIndexChanged, cboAcc2.SelectedIndexChanged
        ' Nothing to add up while the lists are still being filled.
        If cboCar.SelectedIndex < 0 Then Exit Sub
        Dim dblPrice As Double = sChosenCar.intPrice + Eng(cboEngine.SelectedIndex).intPrice + Tires(cboTires.SelectedIndex).intPrice
        ' Suspension and brakes cost a fraction of the car's price.
        dblPrice += (Susp(cboSusp.SelectedIndex).dblPrice + Brakes(cboBrakes.SelectedIndex).dblPrice) * sChosenCar.intPrice
        Dim intWeight As Integer = sChosenCar.intWeight + Eng(cboEngine.SelectedIndex).intWeight +
            Susp(cboSusp.SelectedIndex).intWeight + Brakes(cboBrakes.SelectedIndex).intWeight
        Dim intProj As New List(Of Integer)
        For Each cbo As ComboBox In PlainMounts()
            intProj.Add(cbo.SelectedIndex)
        Next
        intProj.Add(lstTurret(cboTurret1.SelectedIndex))
        intProj.Add(lstTurret(cboTurret2.SelectedIndex))
        For Each i As Integer In intProj
            dblPrice += Projectiles(i).intPrice
            intWeight += Projectiles(i).intWeight
        Next
        For Each cbo As ComboBox In New ComboBox() {cboDrop1, cboDrop2}
            dblPrice += Droppers(cbo.SelectedIndex).intPrice
            intWeight += Droppers(cbo.SelectedIndex).intWeight
        Next
        ' Accessories have a price but no weight.
        dblPrice += Acc(cboAcc1.SelectedIndex).intPrice + Acc(cboAcc2.SelectedIndex).intPrice
        lblTotalPrice.Text = CStr(Math.Round(dblPrice))
        lblTotalWeight.Text = CStr(intWeight)
    End Sub
End Class
