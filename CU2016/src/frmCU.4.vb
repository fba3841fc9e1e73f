' Copies what the user entered on the form into variables declared outside this method. Header
' fields go into the Dato array at fixed positions, and the AU, DB, DC, DF and DN fields go into
' variables with matching names. Salva only reads controls and never writes to them. The Quadro H
' group is filled only when chkQuadroH is ticked. The Quadro G group, which here also covers the
' DC, DF, DN fields and ANNOTAZIONI, is filled only when chkQuadroG is ticked, so a group that is
' not ticked keeps whatever its variables already held. Any runtime error goes to a single
' handler, and GestioneERRORE decides there whether the copy carries on.
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; its whole result is the state left in Dato,
    ''' NModuloQG, NModuloQH and the field variables. The header part always runs, and the two group
    ''' blocks run only for their ticked boxes. To add a header field, pick a Dato index that is not
    ''' yet used, because every position here is a fixed slot rather than an appended item.
    ''' </summary>
    Private Sub Salva()
        ' Any statement that throws, such as an assignment whose value cannot be converted to the
        ' target's type, jumps to gest_err. If the handler resumes, the failed assignment is
        ' skipped and its target keeps its previous value, while every later line still runs.
        On Error GoTo gest_err
        ' Position 0 gets the constant "1" on every call, whatever the form holds.
        Dato(0) = "1"
        Dato(1) = txtCF.Text
        Dato(2) = txtCOGNOME.Text
        Dato(3) = txtNOME.Text
        ' SelectedValue is an Object, and it is Nothing when no item is selected; an empty-string
        ' value also compares equal to Nothing under =. Either way Dato(4) ends up as "", so an
        ' empty combo never leaves position 4 unset.
        If cmbSESSO.SelectedValue = Nothing Then
            Dato(4) = ""
        Else
            Dato(4) = cmbSESSO.SelectedValue
        End If
        ' Copied exactly as typed; nothing in this method parses or checks the text, so an invalid
        ' entry is stored unchanged.
        Dato(5) = txtDATANASCITA.Text
        Dato(6) = txtCOMUNENASCITA.Text
        Dato(7) = txtPRNASCITA.Text
        ' Same empty-selection rule as cmbSESSO, applied in turn to positions 8, 9 and 10.
        If cmbCATECORIEPARTICOLARI.SelectedValue = Nothing Then
            Dato(8) = ""
        Else
            Dato(8) = cmbCATECORIEPARTICOLARI.SelectedValue
        End If
        If cmbEVENTIECCEZ.SelectedValue = Nothing Then
            Dato(9) = ""
        Else
            Dato(9) = cmbEVENTIECCEZ.SelectedValue
        End If
        If cmbCASIDIESCLUSIONE.SelectedValue = Nothing Then
            Dato(10) = ""
        Else
            Dato(10) = cmbCASIDIESCLUSIONE.SelectedValue
        End If
        ' Two parallel triples, positions 11 to 13 and 14 to 16, are read from separate sets of
        ' text boxes with no cross-check between them.
        Dato(11) = txtCOMUNE2015.Text
        Dato(12) = txtPR2015.Text
        Dato(13) = txtCODICECOMUNE2015.Text
        Dato(14) = txtCOMUNE2016.Text
        Dato(15) = txtPR2016.Text
        Dato(16) = txtCODICECOMUNE2016.Text
        Dato(17) = txtRCF.Text
        Dato(18) = txtECF.Text
        Dato(19) = txtELOCALITA.Text
        Dato(20) = txtEINDIRIZZO.Text
        ' Position 21 follows the same rule: no selection gives "", otherwise the selected value
        ' is stored.
        If cmbECODICESTATO.SelectedValue = Nothing Then
            Dato(21) = ""
        Else
            Dato(21) = cmbECODICESTATO.SelectedValue
        End If
        ' Position 32 is filled before positions 22 to 30, but each index is its own slot, so the
        ' order of these lines does not affect the result. The Checked Boolean is stored in
        ' whatever form Dato's element type takes.
        Dato(32) = chkENORESSHUMAKER.Checked
        Dato(22) = chkQuadroG.Checked
        Dato(23) = chkQuadroH.Checked
        ' Unlike its neighbours, this comes from a variable rather than a control, so it holds
        ' whatever DatoAnomaloDettagli was last set to before Salva ran.
        Dato(24) = DatoAnomaloDettagli
        Dato(25) = txtORDINEINTERNO.Text
        ' When the box is ticked, the record gets the up-down's Maximum, while the separate
        ' NModuloQG gets its current Value. For example, Maximum 3 and Value 2 give Dato(26)=3 and
        ' NModuloQG=2; unticked, both are 0.
        If chkQuadroG.Checked = True Then
            Dato(26) = udNModuliG.Maximum
            NModuloQG = udNModuliG.Value
        Else
            Dato(26) = 0
            NModuloQG = 0
        End If
        ' Mirrors the Quadro G case using udNModuliH, filling Dato(27) and NModuloQH with the same
        ' Maximum and Value split.
        If chkQuadroH.Checked = True Then
            Dato(27) = udNModuliH.Maximum
            NModuloQH = udNModuliH.Value
        Else
            Dato(27) = 0
            NModuloQH = 0
        End If
        ' When TipoModello is "0", positions 28 to 30 get fixed values ("0", "0" and the
        ' six-character "000000"), and the option buttons and protocol text boxes are ignored.
        If TipoModello = "0" Then
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
        Else
            ' Starts at "0" and is overwritten only by a checked option. With neither option
            ' checked it stays "0"; optTipoInvio_2 is tested last, so it would win if both read as
            ' checked.
            Dato(28) = "0"
            If optTipoInvio_1.Checked = True Then
                Dato(28) = "1"
            End If
            If optTipoInvio_2.Checked = True Then
                Dato(28) = "2"
            End If
            ' Both protocol fields are copied as raw text only in this branch. In the "0" branch
            ' above they never reach Dato, whatever the boxes contain.
            Dato(29) = txtPROTOCOLLO_SOST_ANN.Text
            Dato(30) = txtPROTOCOLLO.Text
        End If

        ' The AU variables are written only while Quadro H is ticked. Unticking it does not clear
        ' them, so they keep the values from the last save or load.
        If chkQuadroH.Checked = True Then
            ' Empty-selection fallbacks depend on the field: cmbAU001001 falls back to "" here,
            ' while cmbAU001006 below falls back to 0.
            If cmbAU001001.SelectedValue = Nothing Then
                AU001001 = ""
            Else
                AU001001 = cmbAU001001.SelectedValue
            End If
            AU001002 = txtAU001002.Text
            ' Check boxes store their Boolean Checked state directly, with no conversion to text.
            AU001003 = chkAU001003.Checked
            ' Controls read through .Value hand over their value and rely on implicit conversion
            ' to the target variable's type; those read through .Text, such as txtAU001002, hand
            ' over the raw string.
            AU001004 = txtAU001004.Value
            AU001005 = txtAU001005.Value
            If cmbAU001006.SelectedValue = Nothing Then
                AU001006 = 0
            Else
                AU001006 = cmbAU001006.SelectedValue
            End If
            ' A straight run of value copies from 007 through 021, with no dependency between
            ' them, so their order does not matter.
            AU001007 = txtAU001007.Value
            AU001008 = txtAU001008.Value
            AU001009 = txtAU001009.Value
            AU001010 = txtAU001010.Value
            AU001011 = txtAU001011.Value
            AU001012 = txtAU001012.Value
            AU001013 = txtAU001013.Value
            AU001014 = txtAU001014.Value
            AU001015 = txtAU001015.Value
            AU001016 = txtAU001016.Value
            AU001017 = txtAU001017.Value
            AU001018 = txtAU001018.Value
            AU001019 = txtAU001019.Value
            AU001020 = txtAU001020.Value
            AU001021 = txtAU001021.Value
            ' These two are read as text, so any characters the user typed pass through unchanged.
            AU001029 = txtAU001029.Text
            AU001030 = txtAU001030.Text
            ' cmbAU001031 and cmbAU001033 both fall back to "" when nothing is selected.
            If cmbAU001031.SelectedValue = Nothing Then
                AU001031 = ""
            Else
                AU001031 = cmbAU001031.SelectedValue
            End If
            AU001032 = txtAU001032.Text
            If cmbAU001033.SelectedValue = Nothing Then
                AU001033 = ""
            Else
                AU001033 = cmbAU001033.SelectedValue
            End If
            AU001034 = txtAU001034.Value
            AU001035 = txtAU001035.Value
            ' chkAU001036 stores Checked as a Boolean, like chkAU001003 above and chkAU001104 and
            ' chkAU001108 below.
            AU001036 = chkAU001036.Checked
            AU001037 = txtAU001037.Value
            AU001038 = txtAU001038.Value
            AU001039 = txtAU001039.Value
            AU001041 = txtAU001041.Value
            AU001042 = txtAU001042.Value
            AU001052 = txtAU001052.Text
            AU001053 = txtAU001053.Value
            AU001054 = txtAU001054.Value
            AU001055 = txtAU001055.Value
            AU001056 = txtAU001056.Value
            AU001057 = txtAU001057.Value
            AU001058 = txtAU001058.Value
            AU001059 = txtAU001059.Value
            AU001060 = txtAU001060.Value
            AU001061 = txtAU001061.Value
            AU001062 = txtAU001062.Value
            AU001071 = txtAU001071.Text
            AU001072 = txtAU001072.Text
            AU001073 = txtAU001073.Text
            ' Code 101 is text, 102 and 103 are values and 104 is a flag; the 105 to 108 group
            ' repeats the same text, value, value, flag shape.
            AU001101 = txtAU001101.Text
            AU001102 = txtAU001102.Value
            AU001103 = txtAU001103.Value
            AU001104 = chkAU001104.Checked
            AU001105 = txtAU001105.Text
            AU001106 = txtAU001106.Value
            AU001107 = txtAU001107.Value
            AU001108 = chkAU001108.Checked
            ' The last AU run, 131 through 138, holds only value copies before the Quadro H block
            ' closes.
            AU001131 = txtAU001131.Value
            AU001132 = txtAU001132.Value
            AU001133 = txtAU001133.Value
            AU001134 = txtAU001134.Value
            AU001135 = txtAU001135.Value
            AU001136 = txtAU001136.Value
            AU001137 = txtAU001137.Value
            AU001138 = txtAU001138.Value
        End If

        ' Everything from here to the matching End If runs only while Quadro G is ticked: the DB
        ' fields, the DB601 to DB610 groups, DC, DF, DN and ANNOTAZIONI. If it is unticked, none
        ' of these variables is touched.
        If chkQuadroG.Checked = True Then
            DB001001 = txtDB001001.Value
            DB001002 = txtDB001002.Value
            DB001003 = txtDB001003.Value
            DB001004 = txtDB001004.Value
            DB001005 = txtDB001005.Value
            DB001006 = txtDB001006.Value
            DB001007 = txtDB001007.Value
            ' 008 and 009 are read as text, unlike the numeric values on either side of them.
            DB001008 = txtDB001008.Text
            DB001009 = txtDB001009.Text
            DB001010 = chkDB001010.Checked
            ' Numeric-style combos fall back to 0 when nothing is selected; string-style ones such
            ' as cmbDB001051 fall back to "".
            If cmbDB001011.SelectedValue = Nothing Then
                DB001011 = 0
            Else
                DB001011 = cmbDB001011.SelectedValue
            End If
            ' Sixteen consecutive value copies, 021 through 036, with no conditions.
            DB001021 = txtDB001021.Value
            DB001022 = txtDB001022.Value
            DB001023 = txtDB001023.Value
            DB001024 = txtDB001024.Value
            DB001025 = txtDB001025.Value
            DB001026 = txtDB001026.Value
            DB001027 = txtDB001027.Value
            DB001028 = txtDB001028.Value
            DB001029 = txtDB001029.Value
            DB001030 = txtDB001030.Value
            DB001031 = txtDB001031.Value
            DB001032 = txtDB001032.Value
            DB001033 = txtDB001033.Value
            DB001034 = txtDB001034.Value
            DB001035 = txtDB001035.Value
            DB001036 = txtDB001036.Value
            If cmbDB001051.SelectedValue = Nothing Then
                DB001051 = ""
            Else
                DB001051 = cmbDB001051.SelectedValue
            End If
            ' chkDB001052 stores its Boolean, then the value runs resume from 061.
            DB001052 = chkDB001052.Checked
            DB001061 = txtDB001061.Value
            DB001062 = txtDB001062.Value
            DB001063 = txtDB001063.Value
            DB001064 = txtDB001064.Value
            DB001071 = txtDB001071.Value
            DB001072 = txtDB001072.Value
            DB001073 = txtDB001073.Value
            DB001074 = txtDB001074.Value
            DB001075 = txtDB001075.Value
            DB001081 = txtDB001081.Value
            DB001082 = txtDB001082.Value
            DB001083 = txtDB001083.Value
            DB001084 = txtDB001084.Value
            DB001085 = txtDB001085.Text
            DB001091 = txtDB001091.Value
            DB001092 = txtDB001092.Value
            DB001093 = txtDB001093.Value
            DB001094 = txtDB001094.Value
            ' Codes 101, 102, 106 and 107 are copied in this order; 103 to 105 are not read in
            ' this block.
            DB001101 = txtDB001101.Value
            DB001102 = txtDB001102.Value
            DB001106 = txtDB001106.Value
            DB001107 = txtDB001107.Value
            DB001111 = txtDB001111.Value
            DB001112 = txtDB001112.Value
            DB001121 = txtDB001121.Value
            DB001122 = txtDB001122.Value
            ' Within the 121 to 128 run, 123 and 128 are check boxes and 125 is text, and the rest
            ' are values.
            DB001123 = chkDB001123.Checked
            DB001124 = txtDB001124.Value
            DB001125 = txtDB001125.Text
            DB001126 = txtDB001126.Value
            DB001127 = txtDB001127.Value
            DB001128 = chkDB001128.Checked
            DB001131 = txtDB001131.Value
            DB001132 = txtDB001132.Value
            DB001133 = txtDB001133.Value
            DB001141 = txtDB001141.Value
            DB001142 = txtDB001142.Value
            DB001143 = txtDB001143.Value
            DB001151 = txtDB001151.Value
            DB001152 = txtDB001152.Value
            DB001153 = txtDB001153.Value
            DB001161 = txtDB001161.Value
            DB001162 = txtDB001162.Value
            DB001163 = txtDB001163.Value
            DB001164 = txtDB001164.Value
            DB001165 = txtDB001165.Value
            DB001166 = txtDB001166.Value
            DB001167 = txtDB001167.Value
            ' Codes 261 through 333 have the same shape as 061 through 133, with the same offsets
            ' read as Value, Text or Checked. Keep the two runs lined up when one of them changes.
            DB001261 = txtDB001261.Value
            DB001262 = txtDB001262.Value
            DB001263 = txtDB001263.Value
            DB001264 = txtDB001264.Value
            DB001271 = txtDB001271.Value
            DB001272 = txtDB001272.Value
            DB001273 = txtDB001273.Value
            DB001274 = txtDB001274.Value
            DB001275 = txtDB001275.Value
            DB001281 = txtDB001281.Value
            DB001282 = txtDB001282.Value
            DB001283 = txtDB001283.Value
            DB001284 = txtDB001284.Value
            ' Text at offset 85, matching DB001085 in the earlier run.
            DB001285 = txtDB001285.Text
            DB001291 = txtDB001291.Value
            DB001292 = txtDB001292.Value
            DB001293 = txtDB001293.Value
            DB001294 = txtDB001294.Value
            DB001301 = txtDB001301.Value
            DB001302 = txtDB001302.Value
            DB001306 = txtDB001306.Value
            DB001307 = txtDB001307.Value
            DB001311 = txtDB001311.Value
            DB001312 = txtDB001312.Value
            DB001321 = txtDB001321.Value
            DB001322 = txtDB001322.Value
            ' Check boxes at offsets 23 and 28, matching chkDB001123 and chkDB001128.
            DB001323 = chkDB001323.Checked
            DB001324 = txtDB001324.Value
            DB001325 = txtDB001325.Text
            DB001326 = txtDB001326.Value
            DB001327 = txtDB001327.Value
            DB001328 = chkDB001328.Checked
            DB001331 = txtDB001331.Value
            DB001332 = txtDB001332.Value
            DB001333 = txtDB001333.Value
            ' Six combo and value pairs follow: odd codes 341 to 351 come from combos that default
            ' to 0, and even codes 342 to 352 come from value controls.
            If cmbDB001341.SelectedValue = Nothing Then
                DB001341 = 0
            Else
                DB001341 = cmbDB001341.SelectedValue
            End If
            DB001342 = txtDB001342.Value
            If cmbDB001343.SelectedValue = Nothing Then
                DB001343 = 0
            Else
                DB001343 = cmbDB001343.SelectedValue
            End If
            DB001344 = txtDB001344.Value
            If cmbDB001345.SelectedValue = Nothing Then
                DB001345 = 0
            Else
                DB001345 = cmbDB001345.SelectedValue
            End If
            DB001346 = txtDB001346.Value
            If cmbDB001347.SelectedValue = Nothing Then
                DB001347 = 0
            Else
                DB001347 = cmbDB001347.SelectedValue
            End If
            DB001348 = txtDB001348.Value
            If cmbDB001349.SelectedValue = Nothing Then
                DB001349 = 0
            Else
                DB001349 = cmbDB001349.SelectedValue
            End If
            DB001350 = txtDB001350.Value
            If cmbDB001351.SelectedValue = Nothing Then
                DB001351 = 0
            Else
                DB001351 = cmbDB001351.SelectedValue
            End If
            DB001352 = txtDB001352.Value
            ' Fourteen plain value copies, 361 through 374.
            DB001361 = txtDB001361.Value
            DB001362 = txtDB001362.Value
            DB001363 = txtDB001363.Value
            DB001364 = txtDB001364.Value
            DB001365 = txtDB001365.Value
            DB001366 = txtDB001366.Value
            DB001367 = txtDB001367.Value
            DB001368 = txtDB001368.Value
            DB001369 = txtDB001369.Value
            DB001370 = txtDB001370.Value
            DB001371 = txtDB001371.Value
            DB001372 = txtDB001372.Value
            DB001373 = txtDB001373.Value
            DB001374 = txtDB001374.Value
            ' cmbDB001375 defaults to 0, and 376 right after it is read as text.
            If cmbDB001375.SelectedValue = Nothing Then
                DB001375 = 0
            Else
                DB001375 = cmbDB001375.SelectedValue
            End If
            DB001376 = txtDB001376.Text
            DB001377 = txtDB001377.Value
            DB001378 = txtDB001378.Value
            ' Combos 391 and 395 default to 0; 392 to 394 and 396 to 397 are values, and 399 is
            ' text.
            If cmbDB001391.SelectedValue = Nothing Then
                DB001391 = 0
            Else
                DB001391 = cmbDB001391.SelectedValue
            End If
            DB001392 = txtDB001392.Value
            DB001393 = txtDB001393.Value
            DB001394 = txtDB001394.Value
            If cmbDB001395.SelectedValue = Nothing Then
                DB001395 = 0
            Else
                DB001395 = cmbDB001395.SelectedValue
            End If
            DB001396 = txtDB001396.Value
            DB001397 = txtDB001397.Value
            DB001399 = txtDB001399.Text
            ' cmbDB001411 defaults to 0; the 412 to 427 run after it mixes values with text at 415
            ' and 424 to 427.
            If cmbDB001411.SelectedValue = Nothing Then
                DB001411 = 0
            Else
                DB001411 = cmbDB001411.SelectedValue
            End If
            DB001412 = txtDB001412.Value
            DB001413 = txtDB001413.Value
            DB001414 = txtDB001414.Value
            DB001415 = txtDB001415.Text
            DB001416 = txtDB001416.Value
            DB001417 = txtDB001417.Value
            DB001418 = txtDB001418.Value
            DB001419 = txtDB001419.Value
            DB001420 = txtDB001420.Value
            DB001421 = txtDB001421.Value
            DB001422 = txtDB001422.Value
            DB001423 = txtDB001423.Value
            DB001424 = txtDB001424.Text
            DB001425 = txtDB001425.Text
            DB001426 = txtDB001426.Text
            DB001427 = txtDB001427.Text
            ' Another alternating run: 431, 433, 435 and 437 are values, and 432, 434 and 436 come
            ' from combos that default to 0.
            DB001431 = txtDB001431.Value
            If cmbDB001432.SelectedValue = Nothing Then
                DB001432 = 0
            Else
                DB001432 = cmbDB001432.SelectedValue
            End If
            DB001433 = txtDB001433.Value
            If cmbDB001434.SelectedValue = Nothing Then
                DB001434 = 0
            Else
                DB001434 = cmbDB001434.SelectedValue
            End If
            DB001435 = txtDB001435.Value
            If cmbDB001436.SelectedValue = Nothing Then
                DB001436 = 0
            Else
                DB001436 = cmbDB001436.SelectedValue
            End If
            DB001437 = txtDB001437.Value
            DB001438 = txtDB001438.Value
            DB001439 = txtDB001439.Value
            DB001440 = txtDB001440.Value
            DB001441 = txtDB001441.Value
            DB001442 = txtDB001442.Value
            ' 443 is text and 444 is a check box, closing that run.
            DB001443 = txtDB001443.Text
            DB001444 = chkDB001444.Checked
            ' Values 451 through 462 plus 465.
            DB001451 = txtDB001451.Value
            DB001452 = txtDB001452.Value
            DB001453 = txtDB001453.Value
            DB001454 = txtDB001454.Value
            DB001455 = txtDB001455.Value
            DB001456 = txtDB001456.Value
            DB001457 = txtDB001457.Value
            DB001458 = txtDB001458.Value
            DB001459 = txtDB001459.Value
            DB001460 = txtDB001460.Value
            DB001461 = txtDB001461.Value
            DB001462 = txtDB001462.Value
            DB001465 = txtDB001465.Value
            ' Combos 466 and 468 default to 0, placed between value fields 465, 467 and 469.
            If cmbDB001466.SelectedValue = Nothing Then
                DB001466 = 0
            Else
                DB001466 = cmbDB001466.SelectedValue
            End If
            DB001467 = txtDB001467.Value
            If cmbDB001468.SelectedValue = Nothing Then
                DB001468 = 0
            Else
                DB001468 = cmbDB001468.SelectedValue
            End If
            DB001469 = txtDB001469.Value
            DB001470 = txtDB001470.Text
            DB001471 = txtDB001471.Value
            DB001472 = txtDB001472.Value
            DB001473 = txtDB001473.Value
            DB001474 = txtDB001474.Value
            DB001475 = chkDB001475.Checked
            ' This combo's fallback is "" rather than 0, unlike its neighbours 466, 468 and 484.
            ' Check the target variable's type before changing a fallback.
            If cmbDB001476.SelectedValue = Nothing Then
                DB001476 = ""
            Else
                DB001476 = cmbDB001476.SelectedValue
            End If
            DB001477 = txtDB001477.Value
            DB001481 = txtDB001481.Value
            DB001482 = txtDB001482.Value
            DB001483 = txtDB001483.Value
            ' 484 falls back to 0 and 486 falls back to "", so the fallback differs within the
            ' same stretch.
            If cmbDB001484.SelectedValue = Nothing Then
                DB001484 = 0
            Else
                DB001484 = cmbDB001484.SelectedValue
            End If
            DB001485 = txtDB001485.Value
            If cmbDB001486.SelectedValue = Nothing Then
                DB001486 = ""
            Else
                DB001486 = cmbDB001486.SelectedValue
            End If
            DB001487 = txtDB001487.Value
            DB001488 = txtDB001488.Value
            ' 489 is split into A and B parts, each read as a value.
            DB001A89 = txtDB001A89.Value
            DB001B89 = txtDB001B89.Value
            DB001490 = txtDB001490.Value
            DB001491 = txtDB001491.Value
            DB001492 = txtDB001492.Text
            DB001496 = txtDB001496.Value
            DB001497 = txtDB001497.Value
            DB001498 = txtDB001498.Value
            DB001499 = txtDB001499.Value
            DB001500 = txtDB001500.Value
            DB001501 = txtDB001501.Value
            ' Codes 511 through 522 are mostly values, with text at 515, 521 and 522.
            DB001511 = txtDB001511.Value
            DB001512 = txtDB001512.Value
            DB001513 = txtDB001513.Value
            DB001514 = txtDB001514.Value
            DB001515 = txtDB001515.Text
            DB001516 = txtDB001516.Value
            DB001517 = txtDB001517.Value
            DB001518 = txtDB001518.Value
            DB001519 = txtDB001519.Value
            DB001520 = txtDB001520.Value
            DB001521 = txtDB001521.Text
            DB001522 = txtDB001522.Text
            DB001531 = txtDB001531.Value
            DB001532 = txtDB001532.Value
            DB001533 = txtDB001533.Value
            DB001534 = txtDB001534.Value
            DB001535 = txtDB001535.Value
            DB001536 = txtDB001536.Text
            ' cmbDB001537 defaults to 0, and plain values 538 through 550 follow.
            If cmbDB001537.SelectedValue = Nothing Then
                DB001537 = 0
            Else
                DB001537 = cmbDB001537.SelectedValue
            End If
            DB001538 = txtDB001538.Value
            DB001539 = txtDB001539.Value
            DB001540 = txtDB001540.Value
            DB001541 = txtDB001541.Value
            DB001542 = txtDB001542.Value
            DB001543 = txtDB001543.Value
            DB001544 = txtDB001544.Value
            DB001545 = txtDB001545.Value
            DB001546 = txtDB001546.Value
            DB001547 = txtDB001547.Value
            DB001548 = txtDB001548.Value
            DB001549 = txtDB001549.Value
            DB001550 = txtDB001550.Value
            ' Combos 551 and 553 default to 0, with values at 552 and 554.
            If cmbDB001551.SelectedValue = Nothing Then
                DB001551 = 0
            Else
                DB001551 = cmbDB001551.SelectedValue
            End If
            DB001552 = txtDB001552.Value
            If cmbDB001553.SelectedValue = Nothing Then
                DB001553 = 0
            Else
                DB001553 = cmbDB001553.SelectedValue
            End If
            DB001554 = txtDB001554.Value
            ' The last DB001 run: values 561 through 566, text at 571 and a flag at 572.
            DB001561 = txtDB001561.Value
            DB001562 = txtDB001562.Value
            DB001563 = txtDB001563.Value
            DB001564 = txtDB001564.Value
            DB001565 = txtDB001565.Value
            DB001566 = txtDB001566.Value
            DB001571 = txtDB001571.Text
            DB001572 = chkDB001572.Checked

            ' Group 601 has its own shape: a flag, a text and an up-down value, with no combo.
            DB601001 = chkDB601001.Checked
            DB601004 = txtDB601004.Text
            DB601005 = udDB601005.Value

            ' Groups 602 through 609 each repeat the same seven steps. A combo falls back to "",
            ' then come a text, two up-down values, a value at A07, a check box turned into "C" or
            ' "" at B07, and a Boolean at 008.
            If cmbDB602001.SelectedValue = Nothing Then
                DB602001 = ""
            Else
                DB602001 = cmbDB602001.SelectedValue
            End If
            DB602004 = txtDB602004.Text
            DB602005 = udDB602005.Value
            DB602006 = udDB602006.Value
            DB602A07 = txtDB602A07.Value
            ' The B07 check box becomes a one-letter string rather than a Boolean: ticked gives
            ' "C", unticked gives "".
            If chkDB602B07.Checked = True Then
                DB602B07 = "C"
            Else
                DB602B07 = ""
            End If
            DB602008 = chkDB602008.Checked

            ' Group 603 repeats the 602 pattern with its own controls.
            If cmbDB603001.SelectedValue = Nothing Then
                DB603001 = ""
            Else
                DB603001 = cmbDB603001.SelectedValue
            End If
            DB603004 = txtDB603004.Text
            DB603005 = udDB603005.Value
            DB603006 = udDB603006.Value
            DB603A07 = txtDB603A07.Value
            If chkDB603B07.Checked = True Then
                DB603B07 = "C"
            Else
                DB603B07 = ""
            End If
            DB603008 = chkDB603008.Checked

            ' Group 604 repeats the 602 pattern.
            If cmbDB604001.SelectedValue = Nothing Then
                DB604001 = ""
            Else
                DB604001 = cmbDB604001.SelectedValue
            End If
            DB604004 = txtDB604004.Text
            DB604005 = udDB604005.Value
            DB604006 = udDB604006.Value
            DB604A07 = txtDB604A07.Value
            If chkDB604B07.Checked = True Then
                DB604B07 = "C"
            Else
                DB604B07 = ""
            End If
            DB604008 = chkDB604008.Checked


            ' Group 605 repeats the 602 pattern.
            If cmbDB605001.SelectedValue = Nothing Then
                DB605001 = ""
            Else
                DB605001 = cmbDB605001.SelectedValue
            End If
            DB605004 = txtDB605004.Text
            DB605005 = udDB605005.Value
            DB605006 = udDB605006.Value
            DB605A07 = txtDB605A07.Value
            If chkDB605B07.Checked = True Then
                DB605B07 = "C"
            Else
                DB605B07 = ""
            End If
            DB605008 = chkDB605008.Checked

            ' Group 606 repeats the 602 pattern.
            If cmbDB606001.SelectedValue = Nothing Then
                DB606001 = ""
            Else
                DB606001 = cmbDB606001.SelectedValue
            End If
            DB606004 = txtDB606004.Text
            DB606005 = udDB606005.Value
            DB606006 = udDB606006.Value
            DB606A07 = txtDB606A07.Value
            If chkDB606B07.Checked = True Then
                DB606B07 = "C"
            Else
                DB606B07 = ""
            End If
            DB606008 = chkDB606008.Checked


            ' Group 607 repeats the 602 pattern.
            If cmbDB607001.SelectedValue = Nothing Then
                DB607001 = ""
            Else
                DB607001 = cmbDB607001.SelectedValue
            End If
            DB607004 = txtDB607004.Text
            DB607005 = udDB607005.Value
            DB607006 = udDB607006.Value
            DB607A07 = txtDB607A07.Value
            If chkDB607B07.Checked = True Then
                DB607B07 = "C"
            Else
                DB607B07 = ""
            End If
            DB607008 = chkDB607008.Checked

            ' Group 608 repeats the 602 pattern.
            If cmbDB608001.SelectedValue = Nothing Then
                DB608001 = ""
            Else
                DB608001 = cmbDB608001.SelectedValue
            End If
            DB608004 = txtDB608004.Text
            DB608005 = udDB608005.Value
            DB608006 = udDB608006.Value
            DB608A07 = txtDB608A07.Value
            If chkDB608B07.Checked = True Then
                DB608B07 = "C"
            Else
                DB608B07 = ""
            End If
            DB608008 = chkDB608008.Checked

            ' Group 609 is the last of the repeated groups and uses the same seven steps as 602.
            If cmbDB609001.SelectedValue = Nothing Then
                DB609001 = ""
            Else
                DB609001 = cmbDB609001.SelectedValue
            End If
            DB609004 = txtDB609004.Text
            DB609005 = udDB609005.Value
            DB609006 = udDB609006.Value
            DB609A07 = txtDB609A07.Value
            If chkDB609B07.Checked = True Then
                DB609B07 = "C"
            Else
                DB609B07 = ""
            End If
            DB609008 = chkDB609008.Checked
            ' A single value closes the DB6 groups before the DC fields start.
            DB610001 = txtDB610001.Value

            ' The DC fields are read inside the Quadro G block as well, so they are also left
            ' untouched when Quadro G is unticked.
            DC001001 = txtDC001001.Text
            DC001002 = chkDC001002.Checked
            DC001003 = chkDC001003.Checked
            DC001004 = txtDC001004.Value
            DC001005 = txtDC001005.Value
            DC001006 = txtDC001006.Value
            DC001007 = chkDC001007.Checked
            ' Declared with upper bound 12, so it has elements 0 to 12. Only 1 to 12 are filled
            ' and read, and element 0 stays unused.
            Dim xx(12) As String
            ' Each of the twelve chkDC001008 boxes is turned into one character, "1" when ticked
            ' and "0" otherwise, at the index matching its suffix.
            If chkDC001008_1.Checked = True Then
                xx(1) = "1"
            Else
                xx(1) = "0"
            End If
            If chkDC001008_2.Checked = True Then
                xx(2) = "1"
            Else
                xx(2) = "0"
            End If
            If chkDC001008_3.Checked = True Then
                xx(3) = "1"
            Else
                xx(3) = "0"
            End If
            If chkDC001008_4.Checked = True Then
                xx(4) = "1"
            Else
                xx(4) = "0"
            End If
            If chkDC001008_5.Checked = True Then
                xx(5) = "1"
            Else
                xx(5) = "0"
            End If
            If chkDC001008_6.Checked = True Then
                xx(6) = "1"
            Else
                xx(6) = "0"
            End If
            If chkDC001008_7.Checked = True Then
                xx(7) = "1"
            Else
                xx(7) = "0"
            End If
            If chkDC001008_8.Checked = True Then
                xx(8) = "1"
            Else
                xx(8) = "0"
            End If
            If chkDC001008_9.Checked = True Then
                xx(9) = "1"
            Else
                xx(9) = "0"
            End If
            If chkDC001008_10.Checked = True Then
                xx(10) = "1"
            Else
                xx(10) = "0"
            End If
            If chkDC001008_11.Checked = True Then
                xx(11) = "1"
            Else
                xx(11) = "0"
            End If
            If chkDC001008_12.Checked = True Then
                xx(12) = "1"
            Else
                xx(12) = "0"
            End If
            ' The packed value starts with four spaces, and the loop then appends the twelve
            ' digits in order, giving 16 characters. For example, only boxes 1 and 12 ticked gives
            ' "    100000000001".
            DC001008 = "    "
            ' Runs 1 to 12 in order, so box 1 becomes the first digit after the spaces; appending
            ' to the four-space prefix puts the digits after it.
            For i As Integer = 1 To 12
                DC001008 = DC001008 & xx(i)
            Next i
            DC001009 = txtDC001009.Value
            DC001010 = txtDC001010.Value
            DC001011 = txtDC001011.Value
            DC001012 = txtDC001012.Value
            DC001013 = chkDC001013.Checked
            ' xx is reused for the second set. Every element from 1 to 12 is assigned again below,
            ' so nothing carries over from DC001008.
            If chkDC001014_1.Checked = True Then
                xx(1) = "1"
            Else
                xx(1) = "0"
            End If
            If chkDC001014_2.Checked = True Then
                xx(2) = "1"
            Else
                xx(2) = "0"
            End If
            If chkDC001014_3.Checked = True Then
                xx(3) = "1"
            Else
                xx(3) = "0"
            End If
            If chkDC001014_4.Checked = True Then
                xx(4) = "1"
            Else
                xx(4) = "0"
            End If
            If chkDC001014_5.Checked = True Then
                xx(5) = "1"
            Else
                xx(5) = "0"
            End If
            If chkDC001014_6.Checked = True Then
                xx(6) = "1"
            Else
                xx(6) = "0"
            End If
            If chkDC001014_7.Checked = True Then
                xx(7) = "1"
            Else
                xx(7) = "0"
            End If
            If chkDC001014_8.Checked = True Then
                xx(8) = "1"
            Else
                xx(8) = "0"
            End If
            If chkDC001014_9.Checked = True Then
                xx(9) = "1"
            Else
                xx(9) = "0"
            End If
            If chkDC001014_10.Checked = True Then
                xx(10) = "1"
            Else
                xx(10) = "0"
            End If
            If chkDC001014_11.Checked = True Then
                xx(11) = "1"
            Else
                xx(11) = "0"
            End If
            If chkDC001014_12.Checked = True Then
                xx(12) = "1"
            Else
                xx(12) = "0"
            End If
            ' Packed the same way as DC001008: four spaces followed by the twelve digits from the
            ' chkDC001014 boxes.
            DC001014 = "    "
            For i As Integer = 1 To 12
                DC001014 = DC001014 & xx(i)
            Next i
            ' Text copies 015 to 017, then values with an A/B split at 019.
            DC001015 = txtDC001015.Text
            DC001016 = txtDC001016.Text
            DC001017 = txtDC001017.Text
            DC001018 = txtDC001018.Value
            DC001A19 = txtDC001A19.Value
            DC001B19 = txtDC001B19.Value
            DC001020 = txtDC001020.Value
            DC001021 = txtDC001021.Value
            DC001022 = txtDC001022.Text
            DC001023 = txtDC001023.Value
            DC001024 = txtDC001024.Value
            DC001025 = txtDC001025.Value
            DC001026 = txtDC001026.Value
            DC001027 = txtDC001027.Value
            DC001028 = txtDC001028.Value
            DC001029 = txtDC001029.Value
            DC001030 = txtDC001030.Value
            DC001031 = txtDC001031.Value
            DC001032 = txtDC001032.Value
            DC001033 = chkDC001033.Checked
            ' The third set of twelve boxes, chkDC001034, overwrites all of xx 1 to 12 again
            ' before packing.
            If chkDC001034_1.Checked = True Then
                xx(1) = "1"
            Else
                xx(1) = "0"
            End If
            If chkDC001034_2.Checked = True Then
                xx(2) = "1"
            Else
                xx(2) = "0"
            End If
            If chkDC001034_3.Checked = True Then
                xx(3) = "1"
            Else
                xx(3) = "0"
            End If
            If chkDC001034_4.Checked = True Then
                xx(4) = "1"
            Else
                xx(4) = "0"
            End If
            If chkDC001034_5.Checked = True Then
                xx(5) = "1"
            Else
                xx(5) = "0"
            End If
            If chkDC001034_6.Checked = True Then
                xx(6) = "1"
            Else
                xx(6) = "0"
            End If
            If chkDC001034_7.Checked = True Then
                xx(7) = "1"
            Else
                xx(7) = "0"
            End If
            If chkDC001034_8.Checked = True Then
                xx(8) = "1"
            Else
                xx(8) = "0"
            End If
            If chkDC001034_9.Checked = True Then
                xx(9) = "1"
            Else
                xx(9) = "0"
            End If
            If chkDC001034_10.Checked = True Then
                xx(10) = "1"
            Else
                xx(10) = "0"
            End If
            If chkDC001034_11.Checked = True Then
                xx(11) = "1"
            Else
                xx(11) = "0"
            End If
            If chkDC001034_12.Checked = True Then
                xx(12) = "1"
            Else
                xx(12) = "0"
            End If
            ' The same 16-character layout as the two earlier sets.
            DC001034 = "    "
            For i As Integer = 1 To 12
                DC001034 = DC001034 & xx(i)
            Next i
            DC001049 = txtDC001049.Text
            DC001050 = txtDC001050.Text
            ' cmbDC001051 and cmbDC001053 fall back to "", with text at 052 between them.
            If cmbDC001051.SelectedValue = Nothing Then
                DC001051 = ""
            Else
                DC001051 = cmbDC001051.SelectedValue
            End If
            DC001052 = txtDC001052.Text
            If cmbDC001053.SelectedValue = Nothing Then
                DC001053 = ""
            Else
                DC001053 = cmbDC001053.SelectedValue
            End If
            ' Values 054 to 057 and 059 around the check box chkDC001058.
            DC001054 = txtDC001054.Value
            DC001055 = txtDC001055.Value
            DC001056 = txtDC001056.Value
            DC001057 = txtDC001057.Value
            DC001058 = chkDC001058.Checked
            DC001059 = txtDC001059.Value
            ' cmbDC001071 falls back to ""; text fields 072 to 075 and the flag 076 follow.
            If cmbDC001071.SelectedValue = Nothing Then
                DC001071 = ""
            Else
                DC001071 = cmbDC001071.SelectedValue
            End If
            DC001072 = txtDC001072.Text
            DC001073 = txtDC001073.Text
            DC001074 = txtDC001074.Text
            DC001075 = txtDC001075.Text
            DC001076 = chkDC001076.Checked

            ' The DF fields are mostly values, with text and check boxes mixed in. Several codes
            ' are split into A and B parts, and each part is read from its own control.
            DF001801 = txtDF001801.Value
            DF001802 = txtDF001802.Value
            DF001803 = txtDF001803.Value
            DF001804 = txtDF001804.Value
            DF001805 = txtDF001805.Value
            DF001806 = txtDF001806.Value
            DF001807 = txtDF001807.Value
            DF001808 = txtDF001808.Value
            DF001809 = txtDF001809.Value
            DF001810 = txtDF001810.Value
            DF001811 = txtDF001811.Value
            DF001812 = txtDF001812.Value
            DF001813 = txtDF001813.Value
            DF001814 = txtDF001814.Text
            DF001815 = txtDF001815.Text
            DF001816 = txtDF001816.Value
            DF001817 = txtDF001817.Value
            ' chkDF001818 is a Boolean flag, while 819 beside it is text.
            DF001818 = chkDF001818.Checked
            DF001819 = txtDF001819.Text
            ' Three A/B pairs, 20 to 22, each part read as a value.
            DF001A20 = txtDF001A20.Value
            DF001B20 = txtDF001B20.Value
            DF001A21 = txtDF001A21.Value
            DF001B21 = txtDF001B21.Value
            DF001A22 = txtDF001A22.Value
            DF001B22 = txtDF001B22.Value
            DF001823 = txtDF001823.Value
            DF001824 = txtDF001824.Value
            DF001825 = txtDF001825.Text
            DF001826 = txtDF001826.Value
            DF001827 = txtDF001827.Value
            DF001828 = txtDF001828.Value
            DF001829 = txtDF001829.Text
            DF001830 = txtDF001830.Value
            DF001831 = txtDF001831.Text
            DF001832 = txtDF001832.Value
            DF001833 = txtDF001833.Text
            DF001834 = txtDF001834.Text
            ' More A/B value pairs at 35 to 37, then a mixed run from 838.
            DF001A35 = txtDF001A35.Value
            DF001B35 = txtDF001B35.Value
            DF001A36 = txtDF001A36.Value
            DF001B36 = txtDF001B36.Value
            DF001A37 = txtDF001A37.Value
            DF001B37 = txtDF001B37.Value
            DF001838 = txtDF001838.Value
            DF001839 = txtDF001839.Value
            DF001840 = txtDF001840.Value
            DF001841 = txtDF001841.Text
            DF001842 = txtDF001842.Value
            DF001843 = txtDF001843.Value
            DF001844 = txtDF001844.Value
            DF001845 = txtDF001845.Text
            DF001846 = txtDF001846.Value
            DF001847 = txtDF001847.Value
            DF001848 = txtDF001848.Value
            DF001849 = txtDF001849.Value
            DF001850 = txtDF001850.Text
            DF001851 = txtDF001851.Value
            DF001852 = txtDF001852.Text
            DF001853 = txtDF001853.Text
            ' Two flags in a row, 854 and 855, then text at 856.
            DF001854 = chkDF001854.Checked
            DF001855 = chkDF001855.Checked
            DF001856 = txtDF001856.Text
            ' A/B value pairs at 57 to 59, matching the pairs at 20 to 22 and 35 to 37.
            DF001A57 = txtDF001A57.Value
            DF001B57 = txtDF001B57.Value
            DF001A58 = txtDF001A58.Value
            DF001B58 = txtDF001B58.Value
            DF001A59 = txtDF001A59.Value
            DF001B59 = txtDF001B59.Value
            DF001860 = txtDF001860.Value
            DF001861 = txtDF001861.Value
            DF001862 = txtDF001862.Value
            DF001863 = txtDF001863.Text
            DF001864 = txtDF001864.Value
            DF001865 = txtDF001865.Value
            DF001866 = txtDF001866.Value
            DF001867 = txtDF001867.Text
            DF001868 = txtDF001868.Value
            DF001869 = txtDF001869.Value
            DF001870 = txtDF001870.Text
            DF001871 = txtDF001871.Value
            DF001872 = txtDF001872.Text
            DF001873 = txtDF001873.Text
            DF001874 = txtDF001874.Value
            ' The 875 pair is split into A and B like the other DF pairs.
            DF001A75 = txtDF001A75.Value
            DF001B75 = txtDF001B75.Value
            DF001876 = txtDF001876.Value
            DF001877 = txtDF001877.Text
            DF001878 = txtDF001878.Value
            DF001879 = txtDF001879.Text
            DF001880 = txtDF001880.Text
            DF001881 = txtDF001881.Value
            DF001882 = txtDF001882.Value
            DF001A83 = txtDF001A83.Value
            DF001B83 = txtDF001B83.Value
            DF001884 = txtDF001884.Value
            DF001885 = txtDF001885.Text
            DF001886 = txtDF001886.Value
            DF001887 = txtDF001887.Text
            DF001888 = txtDF001888.Value
            ' A flag at 889, then values 890 to 894 and another flag at 895.
            DF001889 = chkDF001889.Checked
            DF001890 = txtDF001890.Value
            DF001891 = txtDF001891.Value
            DF001892 = txtDF001892.Value
            DF001893 = txtDF001893.Value
            DF001894 = txtDF001894.Value
            DF001895 = chkDF001895.Checked
            ' Unlike the other DF pairs, 96 and 97 read the A part as a value and the B part as
            ' text.
            DF001A96 = txtDF001A96.Value
            DF001B96 = txtDF001B96.Text
            DF001A97 = txtDF001A97.Value
            DF001B97 = txtDF001B97.Text
            ' Fourteen plain value copies, 898 through 911.
            DF001898 = txtDF001898.Value
            DF001899 = txtDF001899.Value
            DF001900 = txtDF001900.Value
            DF001901 = txtDF001901.Value
            DF001902 = txtDF001902.Value
            DF001903 = txtDF001903.Value
            DF001904 = txtDF001904.Value
            DF001905 = txtDF001905.Value
            DF001906 = txtDF001906.Value
            DF001907 = txtDF001907.Value
            DF001908 = txtDF001908.Value
            DF001909 = txtDF001909.Value
            DF001910 = txtDF001910.Value
            DF001911 = txtDF001911.Value
            ' 914 and 915 are text, and 916 is a value.
            DF001914 = txtDF001914.Text
            DF001915 = txtDF001915.Text
            DF001916 = txtDF001916.Value
            ' Forty-three DN fields, 001 through 043, are all copied as raw text from their text
            ' boxes with no conversion.
            DN001001 = txtDN001001.Text
            DN001002 = txtDN001002.Text
            DN001003 = txtDN001003.Text
            DN001004 = txtDN001004.Text
            DN001005 = txtDN001005.Text
            DN001006 = txtDN001006.Text
            DN001007 = txtDN001007.Text
            DN001008 = txtDN001008.Text
            DN001009 = txtDN001009.Text
            DN001010 = txtDN001010.Text
            DN001011 = txtDN001011.Text
            DN001012 = txtDN001012.Text
            DN001013 = txtDN001013.Text
            DN001014 = txtDN001014.Text
            DN001015 = txtDN001015.Text
            DN001016 = txtDN001016.Text
            DN001017 = txtDN001017.Text
            DN001018 = txtDN001018.Text
            DN001019 = txtDN001019.Text
            DN001020 = txtDN001020.Text
            DN001021 = txtDN001021.Text
            DN001022 = txtDN001022.Text
            DN001023 = txtDN001023.Text
            DN001024 = txtDN001024.Text
            DN001025 = txtDN001025.Text
            DN001026 = txtDN001026.Text
            DN001027 = txtDN001027.Text
            DN001028 = txtDN001028.Text
            DN001029 = txtDN001029.Text
            DN001030 = txtDN001030.Text
            DN001031 = txtDN001031.Text
            DN001032 = txtDN001032.Text
            DN001033 = txtDN001033.Text
            DN001034 = txtDN001034.Text
            DN001035 = txtDN001035.Text
            DN001036 = txtDN001036.Text
            DN001037 = txtDN001037.Text
            DN001038 = txtDN001038.Text
            DN001039 = txtDN001039.Text
            DN001040 = txtDN001040.Text
            DN001041 = txtDN001041.Text
            DN001042 = txtDN001042.Text
            DN001043 = txtDN001043.Text
            ' The annotations text sits inside the Quadro G block, so it is saved only when that
            ' box is ticked.
            ANNOTAZIONI = txtANNOTAZIONI.Text
        End If

        ' Leaves before the handler label so that a run with no error never reaches the error code
        ' below.
        Exit Sub
gest_err:
        ' Restores the default pointer in case the caller had set a different cursor before Salva
        ' failed.
        Cursor.Current = System.Windows.Forms.Cursors.Default
        ' GestioneERRORE receives the error number, the description and the routine name. Any
        ' answer other than "N" continues at the statement after the one that failed, leaving that
        ' target unchanged; "N" ends Salva there, so the remaining fields are not copied.
        If GestioneERRORE(Err.Number, Err.Description, "Salva", False) <> "N" Then Resume Next

    End Sub

End Class
