''' <summary>
''' Holds the program's fixed catalogues of cars and parts as public module-level arrays of small
''' structures, fills them from literal values, and then opens the main form. Main calls Populate
''' before it creates frmMain, so every table is filled by the time the dialog appears; before
''' Populate runs, each element has only default values (Nothing names, zero numbers, False flags).
''' Each entry is known only by its array index, so an entry's position is its identity. Index 0 of
''' the projectile, dropper and accessory tables is a "none" entry with zero price, and index 0 of
''' the suspension and brake tables has zero price and zero weight.
''' </summary>
Module startup

    ''' <summary>
    ''' One vehicle record per element of Cars. Because sCar is a Structure, it is a value type.
    ''' Reading Cars(i) into a local variable copies the record, so changing that copy's fields
    ''' leaves the array untouched; write through Cars(i).field to change the table itself.
    ''' </summary>
    Structure sCar
        Dim strName As String
        Dim intPrice As Integer
        ''' <summary>
        ''' Car weights are whole numbers from 1208 (index 24) up to 49930 (index 21), well inside
        ''' the Integer range.
        ''' </summary>
        Dim intWeight As Integer
        ''' <summary>
        ''' In every entry Populate loads, intArmor is a multiple of 160: 160, 320, 480 or 640.
        ''' </summary>
        Dim intArmor As Integer
        ''' <summary>
        ''' In every loaded car, intMinArmor is exactly one quarter of intArmor. For example, 320
        ''' pairs with 80 and 640 pairs with 160. A new or edited entry that breaks this ratio would
        ''' be the only one to do so.
        ''' </summary>
        Dim intMinArmor As Integer
        ''' <summary>
        ''' intFweapons through intDweapons are whole-number counts. Across all 37 cars each one
        ''' lies between 0 and 3, and several may be zero at once. Cars(25), for instance, has 2 in
        ''' intTweapons and 0 in the other four.
        ''' </summary>
        Dim intFweapons As Integer
        Dim intTweapons As Integer
        Dim intSweapons As Integer
        Dim intRweapons As Integer
        Dim intDweapons As Integer
    End Structure
    ''' <summary>
    ''' Engine weights are small figures (0 to 140 in Populate), far below the car weights, and
    ''' Eng(0) weighs 0.
    ''' </summary>
    Structure sEngine
        Dim strName As String
        Dim intPrice As Integer
        Dim intWeight As Integer
    End Structure
    ''' <summary>
    ''' Unlike the Integer prices of cars, engines, tires and the weapon tables, the suspension
    ''' price is a Double. Populate loads fractions such as 0.4 into it, not whole amounts.
    ''' </summary>
    Structure sSusp
        Dim strName As String
        Dim dblPrice As Double
        Dim intWeight As Integer
    End Structure
    ''' <summary>
    ''' Brakes have the same shape as suspensions: a Double price holding fractions from 0 to 0.45
    ''' and a small whole-number weight. Because the two are separate types, a value of one cannot
    ''' be assigned to the other.
    ''' </summary>
    Structure sBrake
        Dim strName As String
        Dim dblPrice As Double
        Dim intWeight As Integer
    End Structure
    ''' <summary>
    ''' Tires carry no weight field, only a name and an Integer price.
    ''' </summary>
    Structure sTire
        Dim strName As String
        Dim intPrice As Integer
    End Structure
    ''' <summary>
    ''' boolTurret is the only flag among these records. Populate sets it False for index 0 and for
    ''' indices 10 and 15 through 19, and True for all other indices.
    ''' </summary>
    Structure sProjectile
        Dim strName As String
        Dim intPrice As Integer
        Dim intWeight As Integer
        Dim boolTurret As Boolean
    End Structure
    ''' <summary>
    ''' Droppers carry a name, an Integer price and a weight, but no flag.
    ''' </summary>
    Structure sDropper
        Dim strName As String
        Dim intPrice As Integer
        Dim intWeight As Integer
    End Structure
    ''' <summary>
    ''' Accessories carry only a name and an Integer price; there is no weight field.
    ''' </summary>
    Structure sAcc
        Dim strName As String
        Dim intPrice As Integer
    End Structure

    ''' <summary>
    ''' In Visual Basic the number in the declaration is the upper index, not the count. Cars(36)
    ''' therefore holds 37 entries, numbered 0 to 36, and Populate fills every one of them. A loop
    ''' over this table should run to UBound(Cars), which is 36, not to 37.
    ''' </summary>
    Public Cars(36) As sCar
    ''' <summary>
    ''' Eng, Susp, Brakes and Tires each hold four entries, indices 0 to 3, and Populate fills all
    ''' four in each.
    ''' </summary>
    Public Eng(3) As sEngine
    Public Susp(3) As sSusp
    Public Brakes(3) As sBrake
    Public Tires(3) As sTire
    ''' <summary>
    ''' Projectiles holds 20 entries (0 to 19), Droppers holds 6 (0 to 5) and Acc holds 12 (0 to
    ''' 11). To add an entry, raise the bound here and also add assignments in Populate; otherwise
    ''' the new slot keeps a Nothing name and zero values.
    ''' </summary>
    Public Projectiles(19) As sProjectile
    Public Droppers(5) As sDropper
    Public Acc(11) As sAcc

    ''' <summary>
    ''' Order matters here. Populate fills the shared tables first, and only then is frmMain created
    ''' and shown, so the form starts with complete data.
    ''' </summary>
    Sub Main()
        Populate()
        Dim f As New frmMain
        ' ShowDialog is modal and blocks until the form closes. Main then returns, so no code
        ' after this line runs while the form is open.
        f.ShowDialog()
    End Sub
    ''' <summary>
    ''' Writes every field of every catalogue entry from literals, assigning in place through each
    ''' array index. It has no checks and no return value. Calling it a second time simply writes
    ''' the same values again. An index above a table's declared bound would raise an
    ''' IndexOutOfRangeException at run time rather than grow the array.
    ''' </summary>
    Sub Populate()     ' This is ugly and coulda been less so... but what the hell...
        ' ******** Load the car data ************
        Cars(0).strName = "ABX AMZ"   '0
        ' Each car block sets all nine fields, and the trailing number on its name line repeats
        ' the block's index. Car prices run from 1310 (index 3) to 4940, and the 320 armor here
        ' pairs with 80 minimum armor, following the quarter rule.
        Cars(0).intPrice = 2480
        Cars(0).intWeight = 3567
        Cars(0).intFweapons = 0
        Cars(0).intTweapons = 1
        Cars(0).intSweapons = 0
        Cars(0).intRweapons = 1
        Cars(0).intDweapons = 1
        Cars(0).intArmor = 320
        Cars(0).intMinArmor = 80

        Cars(1).strName = "ABX Grappler"   '1
        Cars(1).intPrice = 1410
        Cars(1).intWeight = 5122
        Cars(1).intFweapons = 0
        Cars(1).intTweapons = 1
        Cars(1).intSweapons = 0
        Cars(1).intRweapons = 1
        Cars(1).intDweapons = 0
        Cars(1).intArmor = 160
        Cars(1).intMinArmor = 40

        Cars(2).strName = "ABX Leprechaun"  '2
        Cars(2).intPrice = 1360
        Cars(2).intWeight = 1759
        Cars(2).intFweapons = 0
        Cars(2).intTweapons = 1
        Cars(2).intSweapons = 0
        Cars(2).intRweapons = 0
        Cars(2).intDweapons = 1
        Cars(2).intArmor = 160
        Cars(2).intMinArmor = 40

        Cars(3).strName = "ABX Strider"   '3
        Cars(3).intPrice = 1310
        Cars(3).intWeight = 1759
        Cars(3).intFweapons = 0
        Cars(3).intTweapons = 1
        Cars(3).intSweapons = 0
        Cars(3).intRweapons = 0
        Cars(3).intDweapons = 1
        Cars(3).intArmor = 160
        Cars(3).intMinArmor = 40

        Cars(4).strName = "Courcheval Cavera"  '4
        Cars(4).intPrice = 2620
        Cars(4).intWeight = 3237
        Cars(4).intFweapons = 0
        Cars(4).intTweapons = 2
        Cars(4).intSweapons = 0
        Cars(4).intRweapons = 1
        Cars(4).intDweapons = 0
        Cars(4).intArmor = 320
        Cars(4).intMinArmor = 80

        Cars(5).strName = "Courcheval Courchelle"  '5
        Cars(5).intPrice = 3430
        Cars(5).intWeight = 3909
        Cars(5).intFweapons = 0
        Cars(5).intTweapons = 1
        Cars(5).intSweapons = 1
        Cars(5).intRweapons = 1
        Cars(5).intDweapons = 1
        Cars(5).intArmor = 480
        Cars(5).intMinArmor = 120

        Cars(6).strName = "Courcheval Hacienda"  '6
        Cars(6).intPrice = 3870
        Cars(6).intWeight = 3237
        Cars(6).intFweapons = 0
        Cars(6).intTweapons = 2
        Cars(6).intSweapons = 1
        Cars(6).intRweapons = 1
        Cars(6).intDweapons = 0
        Cars(6).intArmor = 480
        Cars(6).intMinArmor = 120

        Cars(7).strName = "Courcheval Manta"  '7
        Cars(7).intPrice = 3000
        Cars(7).intWeight = 3358
        Cars(7).intFweapons = 2
        Cars(7).intTweapons = 2
        Cars(7).intSweapons = 0
        Cars(7).intRweapons = 0
        Cars(7).intDweapons = 1
        Cars(7).intArmor = 320
        Cars(7).intMinArmor = 80

        Cars(8).strName = "Courcheval Royale"  '8
        Cars(8).intPrice = 3730
        Cars(8).intWeight = 4129
        ' Only three cars set intFweapons to 3: indices 8, 16 and 17. All three have 0 in
        ' intSweapons and intRweapons.
        Cars(8).intFweapons = 3
        Cars(8).intTweapons = 0
        Cars(8).intSweapons = 0
        Cars(8).intRweapons = 0
        Cars(8).intDweapons = 1
        Cars(8).intArmor = 480
        Cars(8).intMinArmor = 120

        Cars(9).strName = "Police Car"  '9
        Cars(9).intPrice = 3450
        Cars(9).intWeight = 4129
        Cars(9).intFweapons = 1
        Cars(9).intTweapons = 1
        Cars(9).intSweapons = 0
        Cars(9).intRweapons = 0
        Cars(9).intDweapons = 1
        Cars(9).intArmor = 480
        Cars(9).intMinArmor = 120

        Cars(10).strName = "Dover Lightning"  '10
        Cars(10).intPrice = 3730
        Cars(10).intWeight = 3666
        Cars(10).intFweapons = 0
        Cars(10).intTweapons = 2
        Cars(10).intSweapons = 0
        Cars(10).intRweapons = 1
        Cars(10).intDweapons = 1
        Cars(10).intArmor = 480
        Cars(10).intMinArmor = 120

        Cars(11).strName = "Dover Rampage"  '11
        Cars(11).intPrice = 2660
        Cars(11).intWeight = 3689
        Cars(11).intFweapons = 0
        Cars(11).intTweapons = 1
        Cars(11).intSweapons = 1
        Cars(11).intRweapons = 0
        Cars(11).intDweapons = 2
        Cars(11).intArmor = 320
        Cars(11).intMinArmor = 80

        Cars(12).strName = "Dover Stag Pickup"  '12
        Cars(12).intPrice = 4940
        Cars(12).intWeight = 4570
        Cars(12).intFweapons = 0
        Cars(12).intTweapons = 2
        Cars(12).intSweapons = 2
        Cars(12).intRweapons = 0
        Cars(12).intDweapons = 1
        Cars(12).intArmor = 640
        Cars(12).intMinArmor = 160

        Cars(13).strName = "Picard Jackrabbit"  '13
        Cars(13).intPrice = 3580
        Cars(13).intWeight = 3689
        Cars(13).intFweapons = 0
        Cars(13).intTweapons = 1
        Cars(13).intSweapons = 1
        Cars(13).intRweapons = 0
        Cars(13).intDweapons = 2
        Cars(13).intArmor = 480
        Cars(13).intMinArmor = 120

        Cars(14).strName = "Picard Piranha"  '14
        Cars(14).intPrice = 2660
        Cars(14).intWeight = 3237
        Cars(14).intFweapons = 0
        Cars(14).intTweapons = 2
        Cars(14).intSweapons = 0
        Cars(14).intRweapons = 1
        Cars(14).intDweapons = 1
        Cars(14).intArmor = 320
        Cars(14).intMinArmor = 80

        Cars(15).strName = "Glenn Bushmaster"  '15
        Cars(15).intPrice = 1860
        Cars(15).intWeight = 4890
        Cars(15).intFweapons = 2
        Cars(15).intTweapons = 0
        Cars(15).intSweapons = 1
        Cars(15).intRweapons = 0
        Cars(15).intDweapons = 2
        Cars(15).intArmor = 160
        Cars(15).intMinArmor = 40

        Cars(16).strName = "Jefferson Sovereign"  '16
        Cars(16).intPrice = 4000
        Cars(16).intWeight = 5122
        Cars(16).intFweapons = 3
        Cars(16).intTweapons = 1
        Cars(16).intSweapons = 0
        Cars(16).intRweapons = 0
        Cars(16).intDweapons = 0
        Cars(16).intArmor = 480
        Cars(16).intMinArmor = 120

        Cars(17).strName = "Jefferson Limo"  '17
        Cars(17).intPrice = 4940
        Cars(17).intWeight = 6499
        Cars(17).intFweapons = 3
        Cars(17).intTweapons = 1
        Cars(17).intSweapons = 0
        Cars(17).intRweapons = 0
        Cars(17).intDweapons = 0
        Cars(17).intArmor = 640
        Cars(17).intMinArmor = 160

        Cars(18).strName = "Leopard XLC"  '18
        Cars(18).intPrice = 2520
        Cars(18).intWeight = 3237
        Cars(18).intFweapons = 2
        Cars(18).intTweapons = 0
        Cars(18).intSweapons = 0
        Cars(18).intRweapons = 0
        Cars(18).intDweapons = 1
        Cars(18).intArmor = 320
        Cars(18).intMinArmor = 80

        Cars(19).strName = "Moth Cargo Truck"  '19
        Cars(19).intPrice = 4740
        Cars(19).intWeight = 17368
        Cars(19).intFweapons = 1
        Cars(19).intTweapons = 2
        Cars(19).intSweapons = 0
        Cars(19).intRweapons = 1
        Cars(19).intDweapons = 0
        Cars(19).intArmor = 640
        Cars(19).intMinArmor = 160

        Cars(20).strName = "Moth Loadmaster"  '20
        Cars(20).intPrice = 4740
        Cars(20).intWeight = 12353
        Cars(20).intFweapons = 0
        Cars(20).intTweapons = 2
        Cars(20).intSweapons = 0
        Cars(20).intRweapons = 1
        Cars(20).intDweapons = 1
        Cars(20).intArmor = 640
        Cars(20).intMinArmor = 160

        Cars(21).strName = "Moth Tanker Truck"  '21
        Cars(21).intPrice = 4740
        ' At 49930, this is the heaviest car, roughly forty times the lightest (1208 at index 24).
        ' Any product of car weights would need care, because Integer stops just above two
        ' billion.
        Cars(21).intWeight = 49930
        Cars(21).intFweapons = 0
        Cars(21).intTweapons = 1
        Cars(21).intSweapons = 2
        Cars(21).intRweapons = 2
        Cars(21).intDweapons = 0
        Cars(21).intArmor = 640
        Cars(21).intMinArmor = 160

        Cars(22).strName = "Moth Truck"  '22
        Cars(22).intPrice = 4940
        Cars(22).intWeight = 12919
        Cars(22).intFweapons = 0
        Cars(22).intTweapons = 1
        Cars(22).intSweapons = 2
        Cars(22).intRweapons = 0
        Cars(22).intDweapons = 2
        Cars(22).intArmor = 640
        Cars(22).intMinArmor = 160

        Cars(23).strName = "Phaedra Clydesdale"  '23
        Cars(23).intPrice = 4940
        Cars(23).intWeight = 5011
        Cars(23).intFweapons = 1
        Cars(23).intTweapons = 2
        Cars(23).intSweapons = 0
        Cars(23).intRweapons = 1
        Cars(23).intDweapons = 1
        Cars(23).intArmor = 640
        Cars(23).intMinArmor = 160

        Cars(24).strName = "Phaedra Coupe"  '24
        Cars(24).intPrice = 1360
        Cars(24).intWeight = 1208
        Cars(24).intFweapons = 0
        Cars(24).intTweapons = 1
        Cars(24).intSweapons = 1
        Cars(24).intRweapons = 0
        Cars(24).intDweapons = 0
        Cars(24).intArmor = 160
        Cars(24).intMinArmor = 40

        Cars(25).strName = "Phaedra Rattler"  '25
        Cars(25).intPrice = 1560
        Cars(25).intWeight = 2090
        Cars(25).intFweapons = 0
        Cars(25).intTweapons = 2
        Cars(25).intSweapons = 0
        Cars(25).intRweapons = 0
        Cars(25).intDweapons = 0
        Cars(25).intArmor = 160
        Cars(25).intMinArmor = 40

        Cars(26).strName = "Phaedra Palomino"  '26
        Cars(26).intPrice = 2520
        Cars(26).intWeight = 3126
        Cars(26).intFweapons = 2
        Cars(26).intTweapons = 0
        Cars(26).intSweapons = 0
        Cars(26).intRweapons = 0
        Cars(26).intDweapons = 1
        Cars(26).intArmor = 320
        Cars(26).intMinArmor = 80

        Cars(27).strName = "Phaedra Pony"  '27
        Cars(27).intPrice = 1410
        Cars(27).intWeight = 2311
        Cars(27).intFweapons = 0
        Cars(27).intTweapons = 1
        Cars(27).intSweapons = 0
        Cars(27).intRweapons = 1
        Cars(27).intDweapons = 0
        Cars(27).intArmor = 160
        Cars(27).intMinArmor = 40

        Cars(28).strName = "Ransom Marshall"  '28
        Cars(28).intPrice = 4000
        Cars(28).intWeight = 3909
        Cars(28).intFweapons = 0
        Cars(28).intTweapons = 1
        Cars(28).intSweapons = 1
        Cars(28).intRweapons = 2
        Cars(28).intDweapons = 0
        Cars(28).intArmor = 480
        Cars(28).intMinArmor = 120

        Cars(29).strName = "Vikea 420LG Wagon"  '29
        Cars(29).intPrice = 2400
        Cars(29).intWeight = 3788
        Cars(29).intFweapons = 0
        Cars(29).intTweapons = 1
        Cars(29).intSweapons = 0
        Cars(29).intRweapons = 0
        Cars(29).intDweapons = 2
        Cars(29).intArmor = 320
        Cars(29).intMinArmor = 80

        Cars(30).strName = "Warendorf FV"  '30
        Cars(30).intPrice = 1540
        Cars(30).intWeight = 3237
        Cars(30).intFweapons = 1
        Cars(30).intTweapons = 1
        Cars(30).intSweapons = 0
        Cars(30).intRweapons = 0
        Cars(30).intDweapons = 0
        Cars(30).intArmor = 160
        Cars(30).intMinArmor = 40

        Cars(31).strName = "Clown Car"  '31 Groovy Man!
        Cars(31).intPrice = 1630
        Cars(31).intWeight = 3237
        Cars(31).intFweapons = 2
        Cars(31).intTweapons = 0
        Cars(31).intSweapons = 0
        Cars(31).intRweapons = 1
        Cars(31).intDweapons = 0
        Cars(31).intArmor = 160
        Cars(31).intMinArmor = 40

        Cars(32).strName = "Ambulance"  '32
        Cars(32).intPrice = 4000
        Cars(32).intWeight = 5122
        Cars(32).intFweapons = 0
        Cars(32).intTweapons = 2
        Cars(32).intSweapons = 1
        Cars(32).intRweapons = 0
        Cars(32).intDweapons = 2
        Cars(32).intArmor = 480
        Cars(32).intMinArmor = 120

        Cars(33).strName = "Hearse"  '33
        Cars(33).intPrice = 4200
        Cars(33).intWeight = 5122
        Cars(33).intFweapons = 0
        Cars(33).intTweapons = 2
        Cars(33).intSweapons = 1
        Cars(33).intRweapons = 2
        Cars(33).intDweapons = 0
        Cars(33).intArmor = 480
        Cars(33).intMinArmor = 120

        Cars(34).strName = "School Bus"  '34
        Cars(34).intPrice = 4940
        Cars(34).intWeight = 28391
        Cars(34).intFweapons = 0
        Cars(34).intTweapons = 1
        Cars(34).intSweapons = 1
        Cars(34).intRweapons = 1
        Cars(34).intDweapons = 2
        Cars(34).intArmor = 640
        Cars(34).intMinArmor = 160

        Cars(35).strName = "Skeeter's Van"  '35
        Cars(35).intPrice = 4580
        Cars(35).intWeight = 5507
        Cars(35).intFweapons = 0
        ' Cars(35) is one of six cars whose intTweapons is 0. The others are indices 8, 15, 18, 26
        ' and 31.
        Cars(35).intTweapons = 0
        Cars(35).intSweapons = 2
        Cars(35).intRweapons = 1
        Cars(35).intDweapons = 1
        Cars(35).intArmor = 640
        Cars(35).intMinArmor = 160

        Cars(36).strName = "Street Van"  '36
        Cars(36).intPrice = 4740
        Cars(36).intWeight = 5342
        Cars(36).intFweapons = 0
        Cars(36).intTweapons = 1
        Cars(36).intSweapons = 2
        Cars(36).intRweapons = 0
        Cars(36).intDweapons = 2
        Cars(36).intArmor = 640
        Cars(36).intMinArmor = 160

        ' **************** Populat engines ************
        Eng(0).strName = "261ci 6 cyl"
        ' Engines are ordered by rising price (2500, 3360, 4500, 6000) and rising weight (0, 30,
        ' 75, 140), so a higher index always means a dearer and heavier engine.
        Eng(0).intPrice = 2500
        Eng(0).intWeight = 0

        Eng(1).strName = "305ci V-8"
        Eng(1).intPrice = 3360
        Eng(1).intWeight = 30

        Eng(2).strName = "432ci SHO V8"
        Eng(2).intPrice = 4500
        Eng(2).intWeight = 75

        Eng(3).strName = "595ci V-10"
        Eng(3).intPrice = 6000
        Eng(3).intWeight = 140

        ' *************** Populate Suspensions **************
        Susp(0).strName = "Stock"
        ' Susp(0) is the baseline, with zero price and zero weight. Prices then rise as 0.4, 0.6
        ' and 0.7, and weights as 2, 6 and 11, with each step in index.
        Susp(0).dblPrice = 0
        Susp(0).intWeight = 0

        Susp(1).strName = "Sway Bars"
        Susp(1).dblPrice = 0.4
        Susp(1).intWeight = 2

        Susp(2).strName = "Coil Overs"
        Susp(2).dblPrice = 0.6
        Susp(2).intWeight = 6

        Susp(3).strName = "EtherX Rally"
        Susp(3).dblPrice = 0.7
        Susp(3).intWeight = 11

        ' *************** Populate the Brake array ***************
        Brakes(0).strName = "4-Wheel Drum"
        ' Brakes follow the same pattern: index 0 costs and weighs nothing, and indices 1 to 3
        ' rise through 0.2/3, 0.35/5 and 0.45/8 (price/weight).
        Brakes(0).dblPrice = 0
        Brakes(0).intWeight = 0

        Brakes(1).strName = "Disc & Drum"
        Brakes(1).dblPrice = 0.2
        Brakes(1).intWeight = 3

        Brakes(2).strName = "4-Wheel Disc"
        Brakes(2).dblPrice = 0.35
        Brakes(2).intWeight = 5

        Brakes(3).strName = "Aircraft Brakes"
        Brakes(3).dblPrice = 0.45
        Brakes(3).intWeight = 8

        ' *************** Populate the Tires array ******************
        Tires(0).strName = "13in Stock"
        ' Tire prices double at each index: 50, 100, 200, 400. No tire entry is free, so unlike
        ' suspension and brakes there is no zero-cost index 0.
        Tires(0).intPrice = 50
        Tires(1).strName = "14in Rally"
        Tires(1).intPrice = 100
        Tires(2).strName = "15in Kragers"
        Tires(2).intPrice = 200
        Tires(3).strName = "16in Billets"
        Tires(3).intPrice = 400

        ' ******************** Populate Projectiles **********************
        Projectiles(0).strName = "none"
        ' Projectiles(0) is the "none" choice, with zero price, zero weight and boolTurret False.
        ' An empty slot therefore adds 0 to any total of prices or weights.
        Projectiles(0).intPrice = 0
        Projectiles(0).intWeight = 0
        Projectiles(0).boolTurret = False

        Projectiles(1).strName = "30cal MG"
        Projectiles(1).intPrice = 550
        Projectiles(1).intWeight = 32
        Projectiles(1).boolTurret = True

        Projectiles(2).strName = "50cal MG"
        Projectiles(2).intPrice = 790
        Projectiles(2).intWeight = 47
        Projectiles(2).boolTurret = True

        Projectiles(3).strName = "7.62mm MG"
        Projectiles(3).intPrice = 1300
        Projectiles(3).intWeight = 91
        Projectiles(3).boolTurret = True

        Projectiles(4).strName = "20mm cannon"
        Projectiles(4).intPrice = 1600
        Projectiles(4).intWeight = 69
        Projectiles(4).boolTurret = True

        Projectiles(5).strName = "25mm cannon"
        Projectiles(5).intPrice = 1750
        Projectiles(5).intWeight = 89
        Projectiles(5).boolTurret = True

        Projectiles(6).strName = "30mm cannon"
        Projectiles(6).intPrice = 2800
        Projectiles(6).intWeight = 150
        Projectiles(6).boolTurret = True

        Projectiles(7).strName = "FireRite rocket"
        Projectiles(7).intPrice = 850
        Projectiles(7).intWeight = 94
        Projectiles(7).boolTurret = True

        Projectiles(8).strName = "Aim-Nein missile"
        Projectiles(8).intPrice = 2500
        Projectiles(8).intWeight = 169
        Projectiles(8).boolTurret = True

        Projectiles(9).strName = "Dr Radar missile"
        Projectiles(9).intPrice = 2500
        Projectiles(9).intWeight = 208
        Projectiles(9).boolTurret = True

        Projectiles(10).strName = "4get-U-Not missile"
        Projectiles(10).intPrice = 2500
        Projectiles(10).intWeight = 212
        ' Index 10 is the only entry from 1 to 14 with boolTurret False. It shares its 2500 price
        ' with indices 8 and 9 but is the heaviest of the three, at 212.
        Projectiles(10).boolTurret = False

        Projectiles(11).strName = "Flamethrower"
        Projectiles(11).intPrice = 850
        Projectiles(11).intWeight = 40
        Projectiles(11).boolTurret = True

        Projectiles(12).strName = "Gas Launcher"
        Projectiles(12).intPrice = 900
        Projectiles(12).intWeight = 64
        Projectiles(12).boolTurret = True

        Projectiles(13).strName = "Napalm Hose"
        Projectiles(13).intPrice = 1000
        Projectiles(13).intWeight = 102
        Projectiles(13).boolTurret = True

        Projectiles(14).strName = "Ball O' Flame"
        Projectiles(14).intPrice = 950
        Projectiles(14).intWeight = 80
        Projectiles(14).boolTurret = True

        Projectiles(15).strName = "HE mortar"
        Projectiles(15).intPrice = 2750
        Projectiles(15).intWeight = 70
        ' From index 15 to the end of the table, boolTurret is always False. This group holds the
        ' highest price in the table, 5500 at index 17. Weights, however, stay between 70 and 125,
        ' below several turret-enabled entries.
        Projectiles(15).boolTurret = False

        Projectiles(16).strName = "WP mortar"
        Projectiles(16).intPrice = 4750
        Projectiles(16).intWeight = 89
        Projectiles(16).boolTurret = False

        Projectiles(17).strName = "Cluster Bomb"
        Projectiles(17).intPrice = 5500
        Projectiles(17).intWeight = 109
        Projectiles(17).boolTurret = False

        Projectiles(18).strName = "EZK mortar"
        Projectiles(18).intPrice = 4050
        Projectiles(18).intWeight = 123
        Projectiles(18).boolTurret = False

        Projectiles(19).strName = "Chemical mortar"
        Projectiles(19).intPrice = 4000
        Projectiles(19).intWeight = 125
        Projectiles(19).boolTurret = False

        ' ************** Populate the Dropper array *********************
        Droppers(0).strName = "none"
        ' Droppers(0) is the "none" choice, with zero price and weight. Prices do not follow the
        ' index: index 5 is the cheapest real dropper at 100, yet the heaviest at 139, while
        ' indices 2 and 3 share the price 1100 with different weights.
        Droppers(0).intPrice = 0
        Droppers(0).intWeight = 0

        Droppers(1).strName = "Oil Slick"
        Droppers(1).intPrice = 250
        Droppers(1).intWeight = 46

        Droppers(2).strName = "Fire-Dropper"
        Droppers(2).intPrice = 1100
        Droppers(2).intWeight = 70

        Droppers(3).strName = "Caltrops"
        Droppers(3).intPrice = 1100
        Droppers(3).intWeight = 21

        Droppers(4).strName = "Land Mines"
        Droppers(4).intPrice = 500
        Droppers(4).intWeight = 60

        Droppers(5).strName = "BloxDropper"
        Droppers(5).intPrice = 100
        Droppers(5).intWeight = 139

        ' Populate the Accessories array
        Acc(0).strName = "none"
        ' Acc(0) is the "none" choice, with a zero price. Accessory entries carry no weight, so
        ' choosing one can only change a price total.
        Acc(0).intPrice = 0

        Acc(1).strName = "Radar Jammer"
        Acc(1).intPrice = 300

        Acc(2).strName = "Nitrous Oxide"
        Acc(2).intPrice = 500

        Acc(3).strName = "Blower"
        Acc(3).intPrice = 800

        Acc(4).strName = "X-Aust Brake"
        Acc(4).intPrice = 600

        Acc(5).strName = "Structo-Bumpers"
        Acc(5).intPrice = 600

        Acc(6).strName = "Curb Feelers"
        Acc(6).intPrice = 100

        Acc(7).strName = "Mud Flaps"
        Acc(7).intPrice = 100

        Acc(8).strName = "Heated Seats"
        Acc(8).intPrice = 300

        Acc(9).strName = "Cup Holders"
        Acc(9).intPrice = 200

        Acc(10).strName = "Dashboard Mary"
        Acc(10).intPrice = 200

        Acc(11).strName = "Tire Covers"
        ' This is the last accessory, and its index, 11, matches the declared bound of Acc.
        Acc(11).intPrice = 200
    End Sub

End Module
