''' <summary>
''' One test per job of the main window, through Populate and a real frmMain, then the rules of
''' its lists. All run on one thread, one after another, as WinForms needs.
''' </summary>
Public Class FrmMainTests

    ' Fills the catalogues and shows the window, as Sub Main does.
    Private Function OpenForm() As frmMain
        ' Populate must run before the form is made, because Load fills every list straight from
        ' the catalogue arrays.
        Populate()
        Dim f As New frmMain
        ' Show raises Load, which fills the lists, puts each on entry 0 and works out the totals
        ' once.
        f.Show()
        Return f
    End Function

    Private Sub Pick(cbo As ComboBox, strName As String)
        ' A name not in the list gives IndexOf -1, so the test depends on each name being spelt
        ' exactly as the catalogue has it.
        cbo.SelectedIndex = cbo.Items.IndexOf(strName)
    End Sub

    ' The first running-gear set of the jobs, on a Dover Stag Pickup.
    Private Sub FitFirstRunningGear(f As frmMain)
        Pick(f.cboCar, "Dover Stag Pickup")
        Pick(f.cboEngine, "432ci SHO V8")
        Pick(f.cboSusp, "EtherX Rally")
        Pick(f.cboBrakes, "4-Wheel Disc")
        Pick(f.cboTires, "14in Rally")
    End Sub

    Private Sub AssertTotals(f As frmMain, strPrice As String, strWeight As String)
        Assert.Equal(strPrice, f.lblTotalPrice.Text)
        Assert.Equal(strWeight, f.lblTotalWeight.Text)
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowOnTheFirstCar()
        Dim strSeen As String = ""
        ' Sub Main blocks in ShowDialog, so the timer reads the open window and closes it.
        Dim tmr As New Timer With {.Interval = 200}
        ' A Tick handler means a WinForms timer, so it runs on the UI thread inside the message
        ' loop of the blocked ShowDialog.
        AddHandler tmr.Tick, Sub()
                                 tmr.Stop()
                                 ' Takes the first open form as the window Sub Main showed.
                                 Dim f As frmMain = CType(Application.OpenForms(0), frmMain)
                                 strSeen = f.cboCar.Items.Count & " " & f.cboCar.Text & " " & f.lblTotalPrice.Text & " " & f.lblTotalWeight.Text
                                 f.Close()
                             End Sub
        tmr.Start()
        startup.Main()
        ' Item count, car name, total price and total weight, joined by single spaces.
        Assert.Equal("37 ABX AMZ 5030 3567", strSeen)
    End Sub

    <Fact>
    Public Sub ChoosingACarSetsItsFiguresAndMounts()
        Using f As frmMain = OpenForm()
            Pick(f.cboCar, "Dover Stag Pickup")
            Assert.Equal("4940", f.lblCarPrice.Text)
            Assert.Equal("4570", f.lblCarWeight.Text)
            Assert.Equal("640 (minimum 160)", f.lblArmor.Text)
            Dim cboMounts() As ComboBox = {f.cboFront1, f.cboFront2, f.cboFront3, f.cboTurret1, f.cboTurret2,
                f.cboSide1, f.cboSide2, f.cboRear1, f.cboRear2, f.cboDrop1, f.cboDrop2}
            ' One character per mount, in cboMounts order: 1 if enabled, 0 if not.
            Dim MountsEnabled = Function() String.Join("", cboMounts.Select(Function(c) If(c.Enabled, "1", "0")))
            ' Front 000, turret 11, side 11, rear 00, drop 10, so SetMounts was handed zero front,
            ' rear and second drop mounts.
            Assert.Equal("00011110010", MountsEnabled())
            ' Total weight equals the car's 4570, so the entry-0 running gear and the "none"
            ' mounts add no weight; only the price rises, by 2550.
            AssertTotals(f, "7490", "4570")

            Pick(f.cboCar, "Clown Car")
            Assert.Equal("1630", f.lblCarPrice.Text)
            Assert.Equal("160 (minimum 40)", f.lblArmor.Text)
            Assert.Equal("11000001000", MountsEnabled())
            AssertTotals(f, "4180", "3237")
        End Using
    End Sub

    <Fact>
    Public Sub RunningGearAddsFractionPricesAndWeights()
        Using f As frmMain = OpenForm()
            FitFirstRunningGear(f)
            AssertTotals(f, "14727", "4661")
            Pick(f.cboEngine, "595ci V-10")
            Pick(f.cboSusp, "Sway Bars")
            Pick(f.cboBrakes, "Disc & Drum")
            Pick(f.cboTires, "16in Billets")
            AssertTotals(f, "14304", "4715")
            ' The fractions follow the new car's price.
            Pick(f.cboCar, "Moth Loadmaster")
            ' The car change re-runs CalcTotals with the same running gear, so the suspension and
            ' brake fractions are now taken of the new car's price.
            AssertTotals(f, "13984", "12498")
        End Using
    End Sub

    <Fact>
    Public Sub ArmingAddsWeaponsAndACarChangeDropsLostMounts()
        Using f As frmMain = OpenForm()
            FitFirstRunningGear(f)
            Pick(f.cboTurret1, "50cal MG")
            Pick(f.cboTurret2, "Flamethrower")
            Pick(f.cboSide1, "30mm cannon")
            Pick(f.cboDrop1, "Land Mines")
            Pick(f.cboAcc1, "Nitrous Oxide")
            Pick(f.cboAcc2, "Cup Holders")
            AssertTotals(f, "20367", "4958")

            Pick(f.cboCar, "ABX AMZ")
            ' ABX AMZ keeps one turret, so SetMounts leaves Turret1 as picked and resets Turret2
            ' and Side1 to "none", which drops their cost and weight.
            Assert.Equal("50cal MG", f.cboTurret1.Text)
            Assert.Equal("none", f.cboTurret2.Text)
            Assert.False(f.cboTurret2.Enabled)
            Assert.Equal("none", f.cboSide1.Text)
            Assert.False(f.cboSide1.Enabled)
            AssertTotals(f, "11674", "3765")
        End Using
    End Sub

    <Fact>
    Public Sub TurretsListOnlyTurretWeaponsAndNoListTakesTyping()
        Using f As frmMain = OpenForm()
            ' 14 is "none" plus the weapons with boolTurret set; the front list holds all 20
            ' projectiles.
            Assert.Equal(14, f.cboTurret1.Items.Count)
            Assert.Equal(20, f.cboFront1.Items.Count)
            For Each strName As String In {"4get-U-Not missile", "HE mortar", "Cluster Bomb", "Chemical mortar"}
                Assert.DoesNotContain(strName, f.cboTurret2.Items.Cast(Of String)())
            Next
            ' DropDownList keeps every pick to a listed entry, so SelectedIndex always points into
            ' the catalogues.
            Assert.All(f.Controls.OfType(Of ComboBox)(), Sub(c) Assert.Equal(ComboBoxStyle.DropDownList, c.DropDownStyle))
        End Using
    End Sub
End Class
