' Resets and reloads two groups of controls on frmCU: one group tied to the G flag and the
' udNModuliG up-down, the other tied to the H flag and udNModuliH. SvuotaCampiGH returns every
' control of the requested group to its empty state. Each up-down handler runs three steps in
' order: clear its own group, call RiempiDatiHG with ProgressivoCU and the newly chosen number,
' then call RiempiCampiGH. The other group keeps what it already shows. The send-type handler
' unchecks and disables chkQuadroG and chkQuadroH, or re-enables them, and then runs their change
' handlers directly so their dependent state is recomputed.
Imports Janus.Windows.GridEX
Imports Janus.Windows.GridEX.EditControls
Imports System.Data.SqlClient
Imports Chilkat
Imports RegistrazioneCU2016
Imports DllStampaModello
Imports ZallaFenGestioneErrore
Imports SKeyLicenzaCU2016

Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

#Region "FUNZIONI G H"
    ''' <summary>
    ''' The H flag resets the AU001 controls. The G flag resets the DB001, DB601–DB610, DC001, DF001
    ''' and DN001 controls plus txtANNOTAZIONI. Each control goes to the empty value for its kind:
    ''' combos get SelectedIndex -1, numeric editors and up-downs get 0, text boxes get an empty
    ''' string, and checkboxes are unchecked. There are two exceptions, chkAU001036 and chkDB605B07.
    ''' Both flags True clears everything, both False changes nothing. The parameter order is G
    ''' first, then H.
    ''' </summary>
    Private Sub SvuotaCampiGH(ByVal G As Boolean, ByVal H As Boolean)
        ' The two blocks are independent and neither reads the other's controls, so an H-only call
        ' leaves every G control and txtANNOTAZIONI exactly as they were.
        If H Then
            'DATI PER IL CALCOLO DELLE DETRAZIONI AU001
            cmbAU001001.SelectedIndex = -1
            ' Free-text fields are emptied through Text, while numeric editors are zeroed through
            ' Value. A control that changes kind must also change which property is reset here.
            txtAU001002.Text = ""
            chkAU001003.Checked = False
            txtAU001004.Value = 0
            txtAU001005.Value = 0
            cmbAU001006.SelectedIndex = -1
            txtAU001007.Value = 0
            txtAU001008.Value = 0
            txtAU001009.Value = 0
            txtAU001010.Value = 0
            txtAU001011.Value = 0
            txtAU001012.Value = 0
            txtAU001013.Value = 0
            txtAU001014.Value = 0
            txtAU001015.Value = 0
            txtAU001016.Value = 0
            txtAU001017.Value = 0
            txtAU001018.Value = 0
            txtAU001019.Value = 0
            txtAU001020.Value = 0
            txtAU001021.Value = 0
            txtAU001029.Text = ""
            txtAU001030.Text = ""
            cmbAU001031.SelectedIndex = -1
            txtAU001032.Text = ""
            cmbAU001033.SelectedIndex = -1
            txtAU001034.Value = 0
            txtAU001035.Value = 0
            ' This checkbox is not forced off like its neighbours. It takes the current value of
            ' AU001036 converted by CBool, so a nonzero number or True leaves it checked after a
            ' reset. If AU001036 holds something CBool cannot convert, the conversion throws and
            ' the rest of the AU001 fields and the whole G block stay uncleared.
            chkAU001036.Checked = CBool(AU001036)
            txtAU001037.Value = 0
            txtAU001038.Value = 0
            txtAU001039.Value = 0
            txtAU001041.Value = 0
            txtAU001042.Value = 0
            txtAU001052.Text = ""
            txtAU001053.Value = 0
            txtAU001054.Value = 0
            txtAU001055.Value = 0
            txtAU001056.Value = 0
            txtAU001057.Value = 0
            txtAU001058.Value = 0
            txtAU001059.Value = 0
            txtAU001060.Value = 0
            txtAU001061.Value = 0
            txtAU001062.Value = 0
            txtAU001071.Text = ""
            txtAU001072.Text = ""
            txtAU001073.Text = ""
            txtAU001101.Text = ""
            txtAU001102.Value = 0
            txtAU001103.Value = 0
            chkAU001104.Checked = False
            txtAU001105.Text = ""
            txtAU001106.Value = 0
            txtAU001107.Value = 0
            chkAU001108.Checked = False
            txtAU001131.Value = 0
            txtAU001132.Value = 0
            txtAU001133.Value = 0
            txtAU001134.Value = 0
            txtAU001135.Value = 0
            txtAU001136.Value = 0
            txtAU001137.Value = 0
            txtAU001138.Value = 0
        End If

        ' Besides the DB, DC, DF and DN controls, the G block also clears txtANNOTAZIONI at its
        ' end. The annotations box is therefore emptied whenever G is requested and never by an
        ' H-only call.
        If G Then
            'dati delle detrazioni d'imposta sul reddito DB001
            txtDB001001.Value = 0
            txtDB001002.Value = 0
            txtDB001003.Value = 0
            txtDB001004.Value = 0
            txtDB001005.Value = 0
            txtDB001006.Value = 0
            txtDB001007.Value = 0
            txtDB001008.Text = ""
            txtDB001009.Text = ""
            chkDB001010.Checked = False
            cmbDB001011.SelectedIndex = -1
            txtDB001021.Value = 0
            txtDB001022.Value = 0
            txtDB001023.Value = 0
            txtDB001024.Value = 0
            txtDB001025.Value = 0
            txtDB001026.Value = 0
            txtDB001027.Value = 0
            txtDB001028.Value = 0
            txtDB001029.Value = 0
            txtDB001030.Value = 0
            txtDB001031.Value = 0
            txtDB001032.Value = 0
            txtDB001033.Value = 0
            txtDB001034.Value = 0
            txtDB001035.Value = 0
            txtDB001036.Value = 0
            cmbDB001051.SelectedIndex = -1
            chkDB001052.Checked = False
            txtDB001061.Value = 0
            txtDB001062.Value = 0
            txtDB001063.Value = 0
            txtDB001064.Value = 0
            txtDB001071.Value = 0
            txtDB001072.Value = 0
            txtDB001073.Value = 0
            txtDB001074.Value = 0
            txtDB001075.Value = 0
            txtDB001081.Value = 0
            txtDB001082.Value = 0
            txtDB001083.Value = 0
            txtDB001084.Value = 0
            txtDB001085.Text = ""
            txtDB001091.Value = 0
            txtDB001092.Value = 0
            txtDB001093.Value = 0
            txtDB001094.Value = 0
            txtDB001101.Value = 0
            txtDB001102.Value = 0
            txtDB001106.Value = 0
            txtDB001107.Value = 0
            txtDB001111.Value = 0
            txtDB001112.Value = 0
            txtDB001121.Value = 0
            txtDB001122.Value = 0
            chkDB001123.Checked = False
            txtDB001124.Value = 0
            txtDB001125.Text = ""
            txtDB001126.Value = 0
            txtDB001127.Value = 0
            chkDB001128.Checked = False
            txtDB001131.Value = 0
            txtDB001132.Value = 0
            txtDB001133.Value = 0
            txtDB001141.Value = 0
            txtDB001142.Value = 0
            txtDB001143.Value = 0
            txtDB001151.Value = 0
            txtDB001152.Value = 0
            txtDB001153.Value = 0
            txtDB001161.Value = 0
            txtDB001162.Value = 0
            txtDB001163.Value = 0
            txtDB001164.Value = 0
            txtDB001165.Value = 0
            txtDB001166.Value = 0
            txtDB001167.Value = 0
            txtDB001261.Value = 0
            txtDB001262.Value = 0
            txtDB001263.Value = 0
            txtDB001264.Value = 0
            txtDB001271.Value = 0
            txtDB001272.Value = 0
            txtDB001273.Value = 0
            txtDB001274.Value = 0
            txtDB001275.Value = 0
            txtDB001281.Value = 0
            txtDB001282.Value = 0
            txtDB001283.Value = 0
            txtDB001284.Value = 0
            txtDB001285.Text = ""
            txtDB001291.Value = 0
            txtDB001292.Value = 0
            txtDB001293.Value = 0
            txtDB001294.Value = 0
            txtDB001301.Value = 0
            txtDB001302.Value = 0
            txtDB001306.Value = 0
            txtDB001307.Value = 0
            txtDB001311.Value = 0
            txtDB001312.Value = 0
            txtDB001321.Value = 0
            txtDB001322.Value = 0
            chkDB001323.Checked = False
            txtDB001324.Value = 0
            txtDB001325.Text = ""
            txtDB001326.Value = 0
            txtDB001327.Value = 0
            chkDB001328.Checked = False
            txtDB001331.Value = 0
            txtDB001332.Value = 0
            txtDB001333.Value = 0
            ' From 341 to 352, combos alternate with numeric fields (341/342, 343/344 up to
            ' 351/352), and each combo is reset next to the value that follows it.
            cmbDB001341.SelectedIndex = -1
            txtDB001342.Value = 0
            cmbDB001343.SelectedIndex = -1
            txtDB001344.Value = 0
            cmbDB001345.SelectedIndex = -1
            txtDB001346.Value = 0
            cmbDB001347.SelectedIndex = -1
            txtDB001348.Value = 0
            cmbDB001349.SelectedIndex = -1
            txtDB001350.Value = 0
            cmbDB001351.SelectedIndex = -1
            txtDB001352.Value = 0
            txtDB001361.Value = 0
            txtDB001362.Value = 0
            txtDB001363.Value = 0
            txtDB001364.Value = 0
            txtDB001365.Value = 0
            txtDB001366.Value = 0
            txtDB001367.Value = 0
            txtDB001368.Value = 0
            txtDB001369.Value = 0
            txtDB001370.Value = 0
            txtDB001371.Value = 0
            txtDB001372.Value = 0
            txtDB001373.Value = 0
            txtDB001374.Value = 0
            cmbDB001375.SelectedIndex = -1
            txtDB001376.Text = ""
            txtDB001377.Value = 0
            txtDB001378.Value = 0
            cmbDB001391.SelectedIndex = -1
            txtDB001392.Value = 0
            txtDB001393.Value = 0
            txtDB001394.Value = 0
            cmbDB001395.SelectedIndex = -1
            txtDB001396.Value = 0
            txtDB001397.Value = 0
            txtDB001399.Text = ""
            cmbDB001411.SelectedIndex = -1
            txtDB001412.Value = 0
            txtDB001413.Value = 0
            txtDB001414.Value = 0
            txtDB001415.Text = ""
            txtDB001416.Value = 0
            txtDB001417.Value = 0
            txtDB001418.Value = 0
            txtDB001419.Value = 0
            txtDB001420.Value = 0
            txtDB001421.Value = 0
            txtDB001422.Value = 0
            txtDB001423.Value = 0
            txtDB001424.Text = ""
            txtDB001425.Text = ""
            txtDB001426.Text = ""
            txtDB001427.Text = ""
            txtDB001431.Value = 0
            cmbDB001432.SelectedIndex = -1
            txtDB001433.Value = 0
            cmbDB001434.SelectedIndex = -1
            txtDB001435.Value = 0
            cmbDB001436.SelectedIndex = -1
            txtDB001437.Value = 0
            txtDB001438.Value = 0
            txtDB001439.Value = 0
            txtDB001440.Value = 0
            txtDB001441.Value = 0
            txtDB001442.Value = 0
            txtDB001443.Text = ""
            chkDB001444.Checked = False
            txtDB001451.Value = 0
            txtDB001452.Value = 0
            txtDB001453.Value = 0
            txtDB001454.Value = 0
            txtDB001455.Value = 0
            txtDB001456.Value = 0
            txtDB001457.Value = 0
            txtDB001458.Value = 0
            txtDB001459.Value = 0
            txtDB001460.Value = 0
            txtDB001461.Value = 0
            txtDB001462.Value = 0
            txtDB001465.Value = 0
            cmbDB001466.SelectedIndex = -1
            txtDB001467.Value = 0
            cmbDB001468.SelectedIndex = -1
            txtDB001469.Value = 0
            txtDB001470.Text = ""
            txtDB001471.Value = 0
            txtDB001472.Value = 0
            txtDB001473.Value = 0
            txtDB001474.Value = 0
            chkDB001475.Checked = False
            cmbDB001476.SelectedIndex = -1
            txtDB001477.Value = 0
            txtDB001481.Value = 0
            txtDB001482.Value = 0
            txtDB001483.Value = 0
            cmbDB001484.SelectedIndex = -1
            txtDB001485.Value = 0
            cmbDB001486.SelectedIndex = -1
            txtDB001487.Value = 0
            txtDB001488.Value = 0
            ' Position 489 is split into an A control and a B control, and both halves are zeroed.
            ' DC001 A19/B19 and the DF001 A/B pairs follow the same split.
            txtDB001A89.Value = 0
            txtDB001B89.Value = 0
            txtDB001490.Value = 0
            txtDB001491.Value = 0
            txtDB001492.Text = ""
            txtDB001496.Value = 0
            txtDB001497.Value = 0
            txtDB001498.Value = 0
            txtDB001499.Value = 0
            txtDB001500.Value = 0
            txtDB001501.Value = 0
            txtDB001511.Value = 0
            txtDB001512.Value = 0
            txtDB001513.Value = 0
            txtDB001514.Value = 0
            txtDB001515.Text = ""
            txtDB001516.Value = 0
            txtDB001517.Value = 0
            txtDB001518.Value = 0
            txtDB001519.Value = 0
            txtDB001520.Value = 0
            txtDB001521.Text = ""
            txtDB001522.Text = ""
            txtDB001531.Value = 0
            txtDB001532.Value = 0
            txtDB001533.Value = 0
            txtDB001534.Value = 0
            txtDB001535.Value = 0
            txtDB001536.Text = ""
            cmbDB001537.SelectedIndex = -1
            txtDB001538.Value = 0
            txtDB001539.Value = 0
            txtDB001540.Value = 0
            txtDB001541.Value = 0
            txtDB001542.Value = 0
            txtDB001543.Value = 0
            txtDB001544.Value = 0
            txtDB001545.Value = 0
            txtDB001546.Value = 0
            txtDB001547.Value = 0
            txtDB001548.Value = 0
            txtDB001549.Value = 0
            txtDB001550.Value = 0
            cmbDB001551.SelectedIndex = -1
            txtDB001552.Value = 0
            cmbDB001553.SelectedIndex = -1
            txtDB001554.Value = 0
            txtDB001561.Value = 0
            txtDB001562.Value = 0
            txtDB001563.Value = 0
            txtDB001564.Value = 0
            txtDB001565.Value = 0
            txtDB001566.Value = 0
            txtDB001571.Text = ""
            chkDB001572.Checked = False
            ' DB601 has a different layout from the slots after it: a checkbox where the others
            ' have a combo, and only the 004 and 005 fields after it.
            chkDB601001.Checked = False
            txtDB601004.Text = ""
            udDB601005.Value = 0
            ' Slots DB602 to DB609 share one layout: combo 001, text 004, up-downs 005 and 006,
            ' numeric A07, and checkboxes B07 and 008. Each slot is cleared in the same seven
            ' steps, except DB605's B07. A new slot, or a new field in a slot, must be added to
            ' this list as well, or it will keep its value across a G reset.
            cmbDB602001.SelectedIndex = -1
            txtDB602004.Text = ""
            udDB602005.Value = 0
            udDB602006.Value = 0
            txtDB602A07.Value = 0
            chkDB602B07.Checked = False
            chkDB602008.Checked = False
            cmbDB603001.SelectedIndex = -1
            txtDB603004.Text = ""
            udDB603005.Value = 0
            udDB603006.Value = 0
            txtDB603A07.Value = 0
            chkDB603B07.Checked = False
            chkDB603008.Checked = False
            cmbDB604001.SelectedIndex = -1
            txtDB604004.Text = ""
            udDB604005.Value = 0
            udDB604006.Value = 0
            txtDB604A07.Value = 0
            chkDB604B07.Checked = False
            chkDB604008.Checked = False
            cmbDB605001.SelectedIndex = -1
            txtDB605004.Text = ""
            udDB605005.Value = 0
            udDB605006.Value = 0
            txtDB605A07.Value = 0
            ' DB605 is the only slot whose B07 checkbox is cleared conditionally. It is unchecked
            ' only while DB605B07 equals "C". For any other value the box keeps its current state,
            ' while the B07 boxes of DB602–DB604 and DB606–DB609 are always unchecked.
            If DB605B07 = "C" Then chkDB605B07.Checked = False
            chkDB605008.Checked = False
            cmbDB606001.SelectedIndex = -1
            txtDB606004.Text = ""
            udDB606005.Value = 0
            udDB606006.Value = 0
            txtDB606A07.Value = 0
            chkDB606B07.Checked = False
            chkDB606008.Checked = False
            cmbDB607001.SelectedIndex = -1
            txtDB607004.Text = ""
            udDB607005.Value = 0
            udDB607006.Value = 0
            txtDB607A07.Value = 0
            chkDB607B07.Checked = False
            chkDB607008.Checked = False
            cmbDB608001.SelectedIndex = -1
            txtDB608004.Text = ""
            udDB608005.Value = 0
            udDB608006.Value = 0
            txtDB608A07.Value = 0
            chkDB608B07.Checked = False
            chkDB608008.Checked = False
            cmbDB609001.SelectedIndex = -1
            txtDB609004.Text = ""
            udDB609005.Value = 0
            udDB609006.Value = 0
            txtDB609A07.Value = 0
            chkDB609B07.Checked = False
            chkDB609008.Checked = False
            ' DB610 has a single numeric field, zeroed after the eight DB602–DB609 slots.
            txtDB610001.Value = 0
            '-----------------------------------------------------------------
            'dati delle detrazioni d'imposta per carichi di famiglia DC001
            txtDC001001.Value = 0
            chkDC001002.Checked = False
            chkDC001003.Checked = False
            txtDC001004.Value = 0
            txtDC001005.Value = 0
            txtDC001006.Value = 0
            chkDC001007.Checked = False
            ' chkDC001008_1 to _12 are twelve checkboxes cleared one by one. The same pattern
            ' repeats for DC001014 and DC001034, thirty-six boxes in all. There is no loop over
            ' them, so each box must stay listed by name.
            chkDC001008_1.Checked = False
            chkDC001008_2.Checked = False
            chkDC001008_3.Checked = False
            chkDC001008_4.Checked = False
            chkDC001008_5.Checked = False
            chkDC001008_6.Checked = False
            chkDC001008_7.Checked = False
            chkDC001008_8.Checked = False
            chkDC001008_9.Checked = False
            chkDC001008_10.Checked = False
            chkDC001008_11.Checked = False
            chkDC001008_12.Checked = False
            txtDC001009.Value = 0
            txtDC001010.Value = 0
            txtDC001011.Value = 0
            txtDC001012.Value = 0
            chkDC001013.Checked = False
            chkDC001014_1.Checked = False
            chkDC001014_2.Checked = False
            chkDC001014_3.Checked = False
            chkDC001014_4.Checked = False
            chkDC001014_5.Checked = False
            chkDC001014_6.Checked = False
            chkDC001014_7.Checked = False
            chkDC001014_8.Checked = False
            chkDC001014_9.Checked = False
            chkDC001014_10.Checked = False
            chkDC001014_11.Checked = False
            chkDC001014_12.Checked = False
            txtDC001015.Text = ""
            txtDC001016.Text = ""
            txtDC001017.Text = ""
            txtDC001018.Value = 0
            txtDC001A19.Value = 0
            txtDC001B19.Value = 0
            txtDC001020.Value = 0
            txtDC001021.Value = 0
            txtDC001022.Text = ""
            txtDC001023.Value = 0
            txtDC001024.Value = 0
            txtDC001025.Value = 0
            txtDC001026.Value = 0
            txtDC001027.Value = 0
            txtDC001028.Value = 0
            txtDC001029.Value = 0
            txtDC001030.Value = 0
            txtDC001031.Value = 0
            txtDC001032.Value = 0
            chkDC001033.Checked = False
            chkDC001034_1.Checked = False
            chkDC001034_2.Checked = False
            chkDC001034_3.Checked = False
            chkDC001034_4.Checked = False
            chkDC001034_5.Checked = False
            chkDC001034_6.Checked = False
            chkDC001034_7.Checked = False
            chkDC001034_8.Checked = False
            chkDC001034_9.Checked = False
            chkDC001034_10.Checked = False
            chkDC001034_11.Checked = False
            chkDC001034_12.Checked = False
            txtDC001049.Text = ""
            txtDC001050.Text = ""
            cmbDC001051.SelectedIndex = -1
            txtDC001052.Text = ""
            cmbDC001053.SelectedIndex = -1
            txtDC001054.Value = 0
            txtDC001055.Value = 0
            txtDC001056.Value = 0
            txtDC001057.Value = 0
            chkDC001058.Checked = False
            txtDC001059.Value = 0
            cmbDC001071.SelectedIndex = -1
            txtDC001072.Value = 0
            txtDC001073.Text = ""
            txtDC001074.Text = ""
            txtDC001075.Text = ""
            chkDC001076.Checked = False
            '-----------------------------------------------------------------------
            'dati delle detrazioni d'imposta per il reddito di lavoro dipendente DF001
            txtDF001801.Value = 0
            txtDF001802.Value = 0
            txtDF001803.Value = 0
            txtDF001804.Value = 0
            txtDF001805.Value = 0
            txtDF001806.Value = 0
            txtDF001807.Value = 0
            txtDF001808.Value = 0
            txtDF001809.Value = 0
            txtDF001810.Value = 0
            txtDF001811.Value = 0
            txtDF001812.Value = 0
            txtDF001813.Value = 0
            txtDF001814.Text = ""
            txtDF001815.Text = ""
            txtDF001816.Value = 0
            txtDF001817.Value = 0
            chkDF001818.Checked = False
            txtDF001819.Text = ""
            txtDF001A20.Value = 0
            txtDF001B20.Value = 0
            txtDF001A21.Value = 0
            txtDF001B21.Value = 0
            txtDF001A22.Value = 0
            txtDF001B22.Value = 0
            txtDF001823.Value = 0
            txtDF001824.Value = 0
            txtDF001825.Text = ""
            txtDF001826.Value = 0
            txtDF001827.Value = 0
            txtDF001828.Value = 0
            txtDF001829.Text = ""
            txtDF001830.Value = 0
            txtDF001831.Text = ""
            txtDF001832.Value = 0
            txtDF001833.Text = ""
            txtDF001834.Text = ""
            txtDF001A35.Value = 0
            txtDF001B35.Value = 0
            txtDF001A36.Value = 0
            txtDF001B36.Value = 0
            txtDF001A37.Value = 0
            txtDF001B37.Value = 0
            txtDF001838.Value = 0
            txtDF001839.Value = 0
            txtDF001840.Value = 0
            txtDF001841.Text = ""
            txtDF001842.Value = 0
            txtDF001843.Value = 0
            txtDF001844.Value = 0
            txtDF001845.Text = ""
            txtDF001846.Value = 0
            txtDF001847.Value = 0
            txtDF001848.Value = 0
            txtDF001849.Value = 0
            txtDF001850.Text = ""
            txtDF001851.Value = 0
            txtDF001852.Text = ""
            txtDF001853.Text = ""
            chkDF001854.Checked = False
            chkDF001855.Checked = False
            txtDF001856.Text = ""
            txtDF001A57.Value = 0
            txtDF001B57.Value = 0
            txtDF001A58.Value = 0
            txtDF001B58.Value = 0
            txtDF001A59.Value = 0
            txtDF001B59.Value = 0
            txtDF001860.Value = 0
            txtDF001861.Value = 0
            txtDF001862.Value = 0
            txtDF001863.Text = ""
            txtDF001864.Value = 0
            txtDF001865.Value = 0
            txtDF001866.Value = 0
            txtDF001867.Text = ""
            txtDF001868.Value = 0
            txtDF001869.Value = 0
            txtDF001870.Text = ""
            txtDF001871.Value = 0
            txtDF001872.Text = ""
            txtDF001873.Text = ""
            txtDF001874.Value = 0
            txtDF001A75.Value = 0
            txtDF001B75.Value = 0
            txtDF001876.Value = 0
            txtDF001877.Text = ""
            txtDF001878.Value = 0
            txtDF001879.Text = ""
            txtDF001880.Text = ""
            txtDF001881.Value = 0
            txtDF001882.Value = 0
            txtDF001A83.Value = 0
            txtDF001B83.Value = 0
            txtDF001884.Value = 0
            txtDF001885.Text = ""
            txtDF001886.Value = 0
            txtDF001887.Text = ""
            txtDF001888.Value = 0
            chkDF001889.Checked = False
            txtDF001890.Value = 0
            txtDF001891.Value = 0
            txtDF001892.Value = 0
            txtDF001893.Value = 0
            txtDF001894.Value = 0
            chkDF001895.Checked = False
            ' The A96/B96 and A97/B97 pairs differ from the earlier DF001 pairs: the A half is
            ' numeric and zeroed, while the B half is text and emptied.
            txtDF001A96.Value = 0
            txtDF001B96.Text = ""
            txtDF001A97.Value = 0
            txtDF001B97.Text = ""
            txtDF001898.Value = 0
            txtDF001899.Value = 0
            txtDF001900.Value = 0
            txtDF001901.Value = 0
            txtDF001902.Value = 0
            txtDF001903.Value = 0
            txtDF001904.Value = 0
            txtDF001905.Value = 0
            txtDF001906.Value = 0
            txtDF001907.Value = 0
            txtDF001908.Value = 0
            txtDF001909.Value = 0
            txtDF001910.Value = 0
            txtDF001911.Value = 0
            txtDF001914.Text = ""
            txtDF001915.Text = ""
            txtDF001916.Value = 0
            '----------------------------------------------------------------
            'dati delle detrazioni d'imposta varie DN001
            txtDN001001.Text = ""
            txtDN001002.Text = ""
            txtDN001003.Text = ""
            txtDN001004.Text = ""
            txtDN001005.Text = ""
            txtDN001006.Text = ""
            txtDN001007.Text = ""
            txtDN001008.Text = ""
            txtDN001009.Text = ""
            txtDN001010.Text = ""
            txtDN001011.Text = ""
            txtDN001012.Text = ""
            txtDN001013.Text = ""
            txtDN001014.Text = ""
            txtDN001015.Text = ""
            txtDN001016.Text = ""
            txtDN001017.Text = ""
            txtDN001018.Text = ""
            txtDN001019.Text = ""
            txtDN001020.Text = ""
            txtDN001021.Text = ""
            txtDN001022.Text = ""
            txtDN001023.Text = ""
            txtDN001024.Text = ""
            txtDN001025.Text = ""
            txtDN001026.Text = ""
            txtDN001027.Text = ""
            txtDN001028.Text = ""
            txtDN001029.Text = ""
            txtDN001030.Text = ""
            txtDN001031.Text = ""
            txtDN001032.Text = ""
            txtDN001033.Text = ""
            txtDN001034.Text = ""
            txtDN001035.Text = ""
            txtDN001036.Text = ""
            txtDN001037.Text = ""
            txtDN001038.Text = ""
            txtDN001039.Text = ""
            txtDN001040.Text = ""
            txtDN001041.Text = ""
            txtDN001042.Text = ""
            txtDN001043.Text = ""
            txtANNOTAZIONI.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs when the udNModuliG value changes. It clears only the G group, reloads data for the
    ''' chosen number under the current ProgressivoCU, and redisplays. For example, moving the
    ''' up-down to 2 calls SvuotaCampiGH(True, False), then RiempiDatiHG(ProgressivoCU, False, 0,
    ''' True, 2), then RiempiCampiGH(). The AU001 fields stay as they were.
    ''' </summary>
    Private Sub udNModuliG_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udNModuliG.ValueChanged
        ' Clearing comes first, so any control that the following fill does not write shows its
        ' empty value instead of data left from the previous number.
        SvuotaCampiGH(True, False)
        ' After ProgressivoCU the arguments form two flag/number pairs, H first and then G. This
        ' is the reverse of SvuotaCampiGH's (G, H) order. Here the H pair is (False, 0) and the G
        ' pair carries udNModuliG.Value.
        RiempiDatiHG(ProgressivoCU, False, 0, True, udNModuliG.Value)
        RiempiCampiGH()
    End Sub
    ''' <summary>
    ''' Mirrors the G handler for udNModuliH. Only the AU001 group is cleared, and the H pair
    ''' carries the up-down value. For example, choosing 3 calls SvuotaCampiGH(False, True), then
    ''' RiempiDatiHG(ProgressivoCU, True, 3, False, 0), then RiempiCampiGH(). The DB, DC, DF and DN
    ''' fields and the annotations keep their contents.
    ''' </summary>
    Private Sub udNModuliH_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles udNModuliH.ValueChanged
        SvuotaCampiGH(False, True)
        RiempiDatiHG(ProgressivoCU, True, udNModuliH.Value, False, 0)
        RiempiCampiGH()
    End Sub
    ''' <summary>
    ''' Links chkQuadroG and chkQuadroH to the second send-type option. Selecting the option
    ''' unchecks and disables both boxes. Leaving it re-enables them without touching their checked
    ''' state.
    ''' </summary>
    Private Sub optTipoInvio_2_CheckedChanged(sender As Object, e As EventArgs) Handles optTipoInvio_2.CheckedChanged
        If optTipoInvio_2.Checked = True Then
            chkQuadroG.Checked = False
            ' The box is disabled after being unchecked, so it cannot be ticked again while
            ' optTipoInvio_2 stays selected.
            chkQuadroG.Enabled = False
            ' The change handler is called directly with Nothing for sender and e. This makes it
            ' run even when the box was already unchecked and setting Checked produced no change.
            ' The handler therefore must not depend on its sender or e arguments.
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Checked = False
            chkQuadroH.Enabled = False
            chkQuadroH_CheckedChanged(Nothing, Nothing)
        Else
            ' Only Enabled is restored here, and Checked is left alone. Boxes unchecked by the
            ' branch above stay unchecked until ticked again.
            chkQuadroG.Enabled = True
            ' Running the handler again after re-enabling lets it recompute its dependent state
            ' for the box as it now is: enabled, with whatever checked state it currently has.
            chkQuadroG_CheckedChanged(Nothing, Nothing)
            chkQuadroH.Enabled = True
            chkQuadroH_CheckedChanged(Nothing, Nothing)
        End If
    End Sub
#End Region
End Class
