Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the values held in the form's fields into the controls of sections H and G. The
    ''' fields are only read, except the three monthly flag strings, which are trimmed in place.
    ''' Nothing is validated here: values are converted on assignment, and any conversion failure is
    ''' left to the error handler.
    ''' </summary>
    Private Sub RiempiCampiGH()
        ' This handler covers every assignment below, including the CInt and CBool conversions and
        ' the monthly flag parsing. A failing conversion therefore never leaves the method as an
        ' exception; it always goes through GestioneERRORE.
        On Error GoTo Riemp_Error

        ' Section H controls are filled only while its switch is on. When it is off, nothing here
        ' clears them, so they keep whatever they held before.
        If chkQuadroH.Checked = True Then

            'H_1
            Me.cmbAU001001.SelectedValue = AU001001

            ' This assignment goes to Text, while most neighbouring fields go to Value. The
            ' control therefore receives a string. If AU001002 is not a String, Visual Basic
            ' converts it on assignment, and a conversion that fails goes to Riemp_Error like
            ' every other line in the method.
            Me.txtAU001002.Text = AU001002

            ' Checked takes a Boolean. If AU001003 holds a number or text instead, the implicit
            ' conversion follows the same rules as the explicit CBool calls further down: zero
            ' gives False, and text such as "yes" raises an error that the handler receives.
            Me.chkAU001003.Checked = AU001003

            ' None of these Value assignments is guarded. A zero or empty field still replaces
            ' whatever the control showed before, so after a successful assignment nothing of the
            ' earlier content is left.
            Me.txtAU001004.Value = AU001004

            Me.txtAU001005.Value = AU001005

            ' In Visual Basic, <> Nothing compares against the default value of the variable's
            ' type. For a string, both Nothing and "" skip the assignment; for a number, zero
            ' does. In those cases the combo keeps the selection it already had. It is the only
            ' control in the method guarded this way.
            If AU001006 <> Nothing Then
                ' Inside the guard the value goes to SelectedValue unchanged. Nothing here checks
                ' that the combo's list actually contains it.
                Me.cmbAU001006.SelectedValue = AU001006
            End If

            ' AU001007 to AU001021 are fifteen Value fields in one unbroken run. Each is its own
            ' statement, so when the handler resumes after a failure in one of them, the rest of
            ' the run is still filled.
            Me.txtAU001007.Value = AU001007

            Me.txtAU001008.Value = AU001008

            Me.txtAU001009.Value = AU001009

            Me.txtAU001010.Value = AU001010

            Me.txtAU001011.Value = AU001011

            Me.txtAU001012.Value = AU001012

            Me.txtAU001013.Value = AU001013

            Me.txtAU001014.Value = AU001014

            Me.txtAU001015.Value = AU001015

            Me.txtAU001016.Value = AU001016

            Me.txtAU001017.Value = AU001017

            Me.txtAU001018.Value = AU001018

            Me.txtAU001019.Value = AU001019

            Me.txtAU001020.Value = AU001020

            Me.txtAU001021.Value = AU001021

            ' AU001029 to AU001033 switch between Text boxes and combos, and only 031 and 033 are
            ' combos. A field moved between these kinds of control changes which conversion
            ' applies on assignment.
            Me.txtAU001029.Text = AU001029

            Me.txtAU001030.Text = AU001030

            ' A combo is set through SelectedValue, not through its text or index. The field has
            ' to hold the kind of value the combo's list uses as item values for a matching item
            ' to be picked.
            Me.cmbAU001031.SelectedValue = AU001031

            Me.txtAU001032.Text = AU001032

            Me.cmbAU001033.SelectedValue = AU001033

            Me.txtAU001034.Value = AU001034

            Me.txtAU001035.Value = AU001035

            ' chkAU001036 sits between the Value fields 035 and 037. It is filled by direct
            ' assignment like chkAU001003, converted implicitly if the field is not Boolean.
            Me.chkAU001036.Checked = AU001036

            Me.txtAU001037.Value = AU001037

            Me.txtAU001038.Value = AU001038

            Me.txtAU001039.Value = AU001039

            Me.txtAU001041.Value = AU001041

            Me.txtAU001042.Value = AU001042

            'H_2
            Me.txtAU001052.Text = AU001052

            ' The H_2 values 053 to 062 are ten Value assignments with no conversion call. A type
            ' mismatch therefore shows up as an implicit conversion error at the line that fails.
            Me.txtAU001053.Value = AU001053

            Me.txtAU001054.Value = AU001054

            Me.txtAU001055.Value = AU001055

            Me.txtAU001056.Value = AU001056

            Me.txtAU001057.Value = AU001057

            Me.txtAU001058.Value = AU001058

            Me.txtAU001059.Value = AU001059

            Me.txtAU001060.Value = AU001060

            Me.txtAU001061.Value = AU001061

            Me.txtAU001062.Value = AU001062

            'H_3
            Me.txtAU001071.Text = AU001071
            ' H_3 writes its three fields only to Text, with no explicit conversion. Each box
            ' shows the field as it converts to a string.
            Me.txtAU001072.Text = AU001072
            Me.txtAU001073.Text = AU001073

            'H_4
            Me.txtAU001101.Text = AU001101

            ' H_4 has two halves with the same layout: a Text field, two Value fields and a tick
            ' box. The first half covers 101 to 104, the second 105 to 108.
            Me.txtAU001102.Value = AU001102

            Me.txtAU001103.Value = AU001103

            Me.chkAU001104.Checked = AU001104

            ' This starts the second H_4 half. It mirrors 101 to 104, with its own tick box at
            ' 108.
            Me.txtAU001105.Text = AU001105

            Me.txtAU001106.Value = AU001106

            Me.txtAU001107.Value = AU001107

            Me.chkAU001108.Checked = AU001108

            'H_5
            Me.txtAU001131.Value = AU001131

            ' H_5 closes section H with eight Value fields, 131 to 138. After the last one,
            ' control falls to the section G test whatever section H's switch said.
            Me.txtAU001132.Value = AU001132

            Me.txtAU001133.Value = AU001133

            Me.txtAU001134.Value = AU001134

            Me.txtAU001135.Value = AU001135

            Me.txtAU001136.Value = AU001136

            Me.txtAU001137.Value = AU001137

            Me.txtAU001138.Value = AU001138

        End If

        ' Everything from here to the annotations belongs to section G and is skipped as a whole
        ' when its switch is off. That includes the DB, DC, DF and DN rows. The two sections are
        ' tested independently, so either, both or neither may be filled.
        If chkQuadroG.Checked = True Then

            ' Section G starts only if section H finished or the handler resumed past every
            ' failure in it. An "N" answer for any section H error ends the sub before the section
            ' G test, so section G keeps its old content even with its switch on. Both switches
            ' are read when the method runs, so they have to be set before it is called for the
            ' controls to be filled.
            Me.txtDB001001.Value = DB001001

            Me.txtDB001002.Value = DB001002

            Me.txtDB001003.Value = DB001003

            Me.txtDB001004.Value = DB001004

            Me.txtDB001005.Value = DB001005

            Me.txtDB001006.Value = DB001006

            Me.txtDB001007.Value = DB001007

            ' DB001008 and DB001009 are the first Text fields of section G. Everything from 001 to
            ' 007 goes to Value.
            Me.txtDB001008.Text = DB001008

            Me.txtDB001009.Text = DB001009

            ' chkDB001010 is assigned directly. The tick boxes from chkDB001572 through the DC
            ' rows use an explicit CBool instead. For the same field value both forms give the
            ' same result, because the implicit conversion uses the same rules.
            Me.chkDB001010.Checked = DB001010

            Me.cmbDB001011.SelectedValue = DB001011

            ' DB001021 to DB001036 are sixteen consecutive Value fields with no combo or tick box
            ' among them.
            Me.txtDB001021.Value = DB001021

            Me.txtDB001022.Value = DB001022

            Me.txtDB001023.Value = DB001023

            Me.txtDB001024.Value = DB001024

            Me.txtDB001025.Value = DB001025

            Me.txtDB001026.Value = DB001026

            Me.txtDB001027.Value = DB001027

            Me.txtDB001028.Value = DB001028

            Me.txtDB001029.Value = DB001029

            Me.txtDB001030.Value = DB001030

            Me.txtDB001031.Value = DB001031

            Me.txtDB001032.Value = DB001032

            Me.txtDB001033.Value = DB001033

            Me.txtDB001034.Value = DB001034

            Me.txtDB001035.Value = DB001035

            Me.txtDB001036.Value = DB001036

            ' cmbDB001051 and chkDB001052 are the only controls that are not Value fields between
            ' 036 and 061.
            Me.cmbDB001051.SelectedValue = DB001051

            Me.chkDB001052.Checked = DB001052

            ' From DB001061 to DB001133, and again from DB001261 to DB001333, the same layout
            ' appears number for number with an offset of 200. The gaps after 064, 075, 085, 094,
            ' 102, 107, 112 and 128 match, as do the Text fields at 085 and 125 and the tick boxes
            ' at 123 and 128. Editing one block alone breaks that correspondence.
            Me.txtDB001061.Value = DB001061

            Me.txtDB001062.Value = DB001062

            Me.txtDB001063.Value = DB001063

            Me.txtDB001064.Value = DB001064

            Me.txtDB001071.Value = DB001071

            Me.txtDB001072.Value = DB001072

            Me.txtDB001073.Value = DB001073

            Me.txtDB001074.Value = DB001074

            Me.txtDB001075.Value = DB001075

            ' The 081 group has four Value fields and ends with the Text field 085. Its mirror,
            ' 281 to 285, has the same shape.
            Me.txtDB001081.Value = DB001081

            Me.txtDB001082.Value = DB001082

            Me.txtDB001083.Value = DB001083

            Me.txtDB001084.Value = DB001084

            Me.txtDB001085.Text = DB001085

            Me.txtDB001091.Value = DB001091

            Me.txtDB001092.Value = DB001092

            Me.txtDB001093.Value = DB001093

            Me.txtDB001094.Value = DB001094

            Me.txtDB001101.Value = DB001101

            Me.txtDB001102.Value = DB001102

            Me.txtDB001106.Value = DB001106

            Me.txtDB001107.Value = DB001107

            Me.txtDB001111.Value = DB001111

            Me.txtDB001112.Value = DB001112

            Me.txtDB001121.Value = DB001121

            Me.txtDB001122.Value = DB001122

            ' chkDB001123 and chkDB001128 bracket the 121 group. Both are assigned directly and
            ' converted implicitly if the field is not Boolean.
            Me.chkDB001123.Checked = DB001123

            Me.txtDB001124.Value = DB001124

            Me.txtDB001125.Text = DB001125

            Me.txtDB001126.Value = DB001126

            Me.txtDB001127.Value = DB001127

            Me.chkDB001128.Checked = DB001128

            Me.txtDB001131.Value = DB001131

            Me.txtDB001132.Value = DB001132

            Me.txtDB001133.Value = DB001133

            ' DB001141 to DB001167 have no counterpart in the 200 offset block. They fill three
            ' groups, 141 to 143, 151 to 153 and 161 to 167, all as Value.
            Me.txtDB001141.Value = DB001141

            Me.txtDB001142.Value = DB001142

            Me.txtDB001143.Value = DB001143

            Me.txtDB001151.Value = DB001151

            Me.txtDB001152.Value = DB001152

            Me.txtDB001153.Value = DB001153

            Me.txtDB001161.Value = DB001161

            Me.txtDB001162.Value = DB001162

            Me.txtDB001163.Value = DB001163

            Me.txtDB001164.Value = DB001164

            Me.txtDB001165.Value = DB001165

            Me.txtDB001166.Value = DB001166

            Me.txtDB001167.Value = DB001167

            ' The mirror block starts here: 261 corresponds to 061, and the pattern holds up to
            ' 333.
            Me.txtDB001261.Value = DB001261

            Me.txtDB001262.Value = DB001262

            Me.txtDB001263.Value = DB001263

            Me.txtDB001264.Value = DB001264

            Me.txtDB001271.Value = DB001271

            Me.txtDB001272.Value = DB001272

            Me.txtDB001273.Value = DB001273

            Me.txtDB001274.Value = DB001274

            Me.txtDB001275.Value = DB001275

            Me.txtDB001281.Value = DB001281

            Me.txtDB001282.Value = DB001282

            Me.txtDB001283.Value = DB001283


            ' The blank line above only splits the layout of the source. 284 and 285 belong to the
            ' 281 group, just as 084 and 085 belong to the 081 group.
            Me.txtDB001284.Value = DB001284

            Me.txtDB001285.Text = DB001285

            Me.txtDB001291.Value = DB001291

            Me.txtDB001292.Value = DB001292

            Me.txtDB001293.Value = DB001293

            Me.txtDB001294.Value = DB001294

            Me.txtDB001301.Value = DB001301

            Me.txtDB001302.Value = DB001302

            Me.txtDB001306.Value = DB001306

            Me.txtDB001307.Value = DB001307

            Me.txtDB001311.Value = DB001311

            Me.txtDB001312.Value = DB001312

            Me.txtDB001321.Value = DB001321

            Me.txtDB001322.Value = DB001322

            Me.chkDB001323.Checked = DB001323

            Me.txtDB001324.Value = DB001324

            Me.txtDB001325.Text = DB001325

            Me.txtDB001326.Value = DB001326

            Me.txtDB001327.Value = DB001327

            Me.chkDB001328.Checked = DB001328

            Me.txtDB001331.Value = DB001331

            Me.txtDB001332.Value = DB001332

            Me.txtDB001333.Value = DB001333

            ' From 341 to 352, each odd-numbered field goes to a combo and the even one after it
            ' goes to a Value field, giving six such pairs. When the handler resumes after a
            ' failing combo, its paired Value field is still set.
            Me.cmbDB001341.SelectedValue = DB001341

            Me.txtDB001342.Value = DB001342

            Me.cmbDB001343.SelectedValue = DB001343

            Me.txtDB001344.Value = DB001344

            Me.cmbDB001345.SelectedValue = DB001345

            Me.txtDB001346.Value = DB001346

            Me.cmbDB001347.SelectedValue = DB001347

            Me.txtDB001348.Value = DB001348

            Me.cmbDB001349.SelectedValue = DB001349

            Me.txtDB001350.Value = DB001350

            Me.cmbDB001351.SelectedValue = DB001351

            Me.txtDB001352.Value = DB001352

            ' DB001361 to DB001374 are fourteen Value fields in a row. The run is broken at 375 by
            ' a combo, followed by a Text field at 376 and two Value fields.
            Me.txtDB001361.Value = DB001361

            Me.txtDB001362.Value = DB001362

            Me.txtDB001363.Value = DB001363

            Me.txtDB001364.Value = DB001364

            Me.txtDB001365.Value = DB001365

            Me.txtDB001366.Value = DB001366

            Me.txtDB001367.Value = DB001367

            Me.txtDB001368.Value = DB001368

            Me.txtDB001369.Value = DB001369

            Me.txtDB001370.Value = DB001370

            Me.txtDB001371.Value = DB001371

            Me.txtDB001372.Value = DB001372

            Me.txtDB001373.Value = DB001373

            Me.txtDB001374.Value = DB001374

            Me.cmbDB001375.SelectedValue = DB001375

            Me.txtDB001376.Text = DB001376

            Me.txtDB001377.Value = DB001377

            Me.txtDB001378.Value = DB001378

            ' The 391 group mixes combos at 391 and 395 with Value fields and closes with a Text
            ' field at 399.
            Me.cmbDB001391.SelectedValue = DB001391

            Me.txtDB001392.Value = DB001392

            Me.txtDB001393.Value = DB001393

            Me.txtDB001394.Value = DB001394

            Me.cmbDB001395.SelectedValue = DB001395

            Me.txtDB001396.Value = DB001396

            Me.txtDB001397.Value = DB001397

            Me.txtDB001399.Text = DB001399

            Me.cmbDB001411.SelectedValue = DB001411

            Me.txtDB001412.Value = DB001412

            Me.txtDB001413.Value = DB001413

            Me.txtDB001414.Value = DB001414

            Me.txtDB001415.Text = DB001415

            Me.txtDB001416.Value = DB001416

            Me.txtDB001417.Value = DB001417

            Me.txtDB001418.Value = DB001418

            Me.txtDB001419.Value = DB001419

            Me.txtDB001420.Value = DB001420

            Me.txtDB001421.Value = DB001421

            Me.txtDB001422.Value = DB001422

            Me.txtDB001423.Value = DB001423

            ' 424 to 427 are four Text fields in a row that close the 411 group. In that group
            ' only 411 is a combo and 415 is the other Text field.
            Me.txtDB001424.Text = DB001424

            Me.txtDB001425.Text = DB001425

            Me.txtDB001426.Text = DB001426

            Me.txtDB001427.Text = DB001427

            Me.txtDB001431.Value = DB001431

            ' 431 to 436 alternate Value and combo. This is the reverse of the 341 pairs: here the
            ' Value field comes first in each pair.
            Me.cmbDB001432.SelectedValue = DB001432

            Me.txtDB001433.Value = DB001433

            Me.cmbDB001434.SelectedValue = DB001434

            Me.txtDB001435.Value = DB001435

            Me.cmbDB001436.SelectedValue = DB001436

            Me.txtDB001437.Value = DB001437

            Me.txtDB001438.Value = DB001438

            Me.txtDB001439.Value = DB001439

            Me.txtDB001440.Value = DB001440

            Me.txtDB001441.Value = DB001441

            Me.txtDB001442.Value = DB001442

            Me.txtDB001443.Text = DB001443

            ' chkDB001444 closes the 431 group with a direct assignment, after the Text field 443.
            Me.chkDB001444.Checked = DB001444

            ' DB001451 to DB001462 are twelve Value fields. The group continues at 465 with combos
            ' at 466 and 468.
            Me.txtDB001451.Value = DB001451

            Me.txtDB001452.Value = DB001452

            Me.txtDB001453.Value = DB001453

            Me.txtDB001454.Value = DB001454

            Me.txtDB001455.Value = DB001455

            Me.txtDB001456.Value = DB001456

            Me.txtDB001457.Value = DB001457

            Me.txtDB001458.Value = DB001458

            Me.txtDB001459.Value = DB001459

            Me.txtDB001460.Value = DB001460

            Me.txtDB001461.Value = DB001461

            Me.txtDB001462.Value = DB001462

            Me.txtDB001465.Value = DB001465

            Me.cmbDB001466.SelectedValue = DB001466

            Me.txtDB001467.Value = DB001467

            Me.cmbDB001468.SelectedValue = DB001468

            Me.txtDB001469.Value = DB001469

            Me.txtDB001470.Text = DB001470

            Me.txtDB001471.Value = DB001471

            Me.txtDB001472.Value = DB001472

            Me.txtDB001473.Value = DB001473

            Me.txtDB001474.Value = DB001474

            ' chkDB001475 is the last directly assigned tick box in the DB rows. From chkDB001572
            ' on, the tick boxes go through CBool.
            Me.chkDB001475.Checked = DB001475

            Me.cmbDB001476.SelectedValue = DB001476

            Me.txtDB001477.Value = DB001477

            Me.txtDB001481.Value = DB001481

            Me.txtDB001482.Value = DB001482

            Me.txtDB001483.Value = DB001483

            Me.cmbDB001484.SelectedValue = DB001484

            Me.txtDB001485.Value = DB001485

            Me.cmbDB001486.SelectedValue = DB001486

            Me.txtDB001487.Value = DB001487

            Me.txtDB001488.Value = DB001488

            ' DB001A89 and DB001B89 share the number 89 and fill the place between 488 and 490.
            ' Both halves go to Value.
            Me.txtDB001A89.Value = DB001A89

            Me.txtDB001B89.Value = DB001B89

            Me.txtDB001490.Value = DB001490

            Me.txtDB001491.Value = DB001491

            Me.txtDB001492.Text = DB001492

            Me.txtDB001496.Value = DB001496
            Me.txtDB001497.Value = DB001497
            Me.txtDB001498.Value = DB001498
            Me.txtDB001499.Value = DB001499
            Me.txtDB001500.Value = DB001500
            Me.txtDB001501.Value = DB001501

            ' The 511 group is all Value except the Text fields at 515, 521 and 522.
            Me.txtDB001511.Value = DB001511

            Me.txtDB001512.Value = DB001512

            Me.txtDB001513.Value = DB001513

            Me.txtDB001514.Value = DB001514

            Me.txtDB001515.Text = DB001515

            Me.txtDB001516.Value = DB001516

            Me.txtDB001517.Value = DB001517

            Me.txtDB001518.Value = DB001518

            Me.txtDB001519.Value = DB001519

            Me.txtDB001520.Value = DB001520

            Me.txtDB001521.Text = DB001521

            Me.txtDB001522.Text = DB001522

            ' From 531 to 554 everything is Value except the Text field at 536 and the combos at
            ' 537, 551 and 553.
            Me.txtDB001531.Value = DB001531
            Me.txtDB001532.Value = DB001532
            Me.txtDB001533.Value = DB001533
            Me.txtDB001534.Value = DB001534
            Me.txtDB001535.Value = DB001535
            Me.txtDB001536.Text = DB001536
            Me.cmbDB001537.SelectedValue = DB001537
            Me.txtDB001538.Value = DB001538


            Me.txtDB001539.Value = DB001539
            Me.txtDB001540.Value = DB001540
            Me.txtDB001541.Value = DB001541
            Me.txtDB001542.Value = DB001542
            Me.txtDB001543.Value = DB001543
            Me.txtDB001544.Value = DB001544
            Me.txtDB001545.Value = DB001545
            Me.txtDB001546.Value = DB001546
            Me.txtDB001547.Value = DB001547
            Me.txtDB001548.Value = DB001548
            Me.txtDB001549.Value = DB001549
            Me.txtDB001550.Value = DB001550
            Me.cmbDB001551.SelectedValue = DB001551
            Me.txtDB001552.Value = DB001552


            Me.cmbDB001553.SelectedValue = DB001553
            Me.txtDB001554.Value = DB001554
            ' 561 to 566 are Value fields. The Text field 571 and the tick box 572 end the DB001
            ' series.
            Me.txtDB001561.Value = DB001561
            Me.txtDB001562.Value = DB001562
            Me.txtDB001563.Value = DB001563
            Me.txtDB001564.Value = DB001564
            Me.txtDB001565.Value = DB001565
            Me.txtDB001566.Value = DB001566
            Me.txtDB001571.Text = DB001571


            ' CBool turns any nonzero number into True and zero into False. Text must be "True",
            ' "False" or a number; anything else fails the conversion and the handler runs.
            Me.chkDB001572.Checked = CBool(DB001572)
            ' chkDB601001 is converted like chkDB001572. The text comparison in CBool ignores
            ' case, so "true" or "FALSE" work as well as "True" and "False".
            Me.chkDB601001.Checked = CBool(DB601001)
            ' CStr formats numbers with the current culture, so a decimal value shows the system's
            ' decimal separator in the text box.
            Me.txtDB601004.Text = CStr(DB601004)
            ' CInt rounds halves to the nearest even number, so 2.5 becomes 2 and 3.5 becomes 4.
            ' An empty string or non-numeric text raises an error that goes to the handler. If the
            ' handler resumes, only this control is skipped.
            Me.udDB601005.Value = CInt(DB601005)

            ' Rows DB602 to DB609 share one layout: combo, text, two up-down values, amount, "C"
            ' flag and tick box. A change to one row has to be repeated in the other seven. DB601
            ' above has only the tick box, the text and one up-down value.
            Me.cmbDB602001.SelectedValue = DB602001
            ' Rows 602 to 609 each convert their text field with CStr and their two up-down fields
            ' with CInt. The conversion rules given for DB601004 and DB601005 apply to every one
            ' of them.
            Me.txtDB602004.Text = CStr(DB602004)
            ' A value beyond the Integer range, above 2,147,483,647 or below -2,147,483,648,
            ' raises an overflow error that reaches the handler. If the handler resumes,
            ' udDB602006 on the next line is still attempted.
            Me.udDB602005.Value = CInt(DB602005)
            Me.udDB602006.Value = CInt(DB602006)
            ' DB602A07 goes to a Value field, while its partner DB602B07 drives a tick box through
            ' the "C" test. The A and B halves of slot 07 are separate fields.
            Me.txtDB602A07.Value = DB602A07

            ' Only the exact text "C" checks the box. Anything else, including an empty value or
            ' Nothing, clears it, so the box never keeps a previous state.
            If DB602B07 = "C" Then
                Me.chkDB602B07.Checked = True
            Else
                Me.chkDB602B07.Checked = False
            End If

            ' chkDB602008 ends the row. As with every CBool here, a failure only skips this box
            ' when the handler resumes, and row 603 is still filled.
            Me.chkDB602008.Checked = CBool(DB602008)

            ' Row 603 repeats row 602 with only the row digit changed. Rows 604 to 609 continue
            ' the same way.
            Me.cmbDB603001.SelectedValue = DB603001
            Me.txtDB603004.Text = CStr(DB603004)
            Me.udDB603005.Value = CInt(DB603005)
            Me.udDB603006.Value = CInt(DB603006)
            Me.txtDB603A07.Value = DB603A07

            If DB603B07 = "C" Then
                Me.chkDB603B07.Checked = True
            Else
                Me.chkDB603B07.Checked = False
            End If

            Me.chkDB603008.Checked = CBool(DB603008)

            Me.cmbDB604001.SelectedValue = DB604001
            Me.txtDB604004.Text = CStr(DB604004)
            Me.udDB604005.Value = CInt(DB604005)
            Me.udDB604006.Value = CInt(DB604006)
            Me.txtDB604A07.Value = DB604A07

            If DB604B07 = "C" Then
                Me.chkDB604B07.Checked = True
            Else
                Me.chkDB604B07.Checked = False
            End If

            Me.chkDB604008.Checked = CBool(DB604008)

            Me.cmbDB605001.SelectedValue = DB605001
            Me.txtDB605004.Text = CStr(DB605004)
            Me.udDB605005.Value = CInt(DB605005)
            Me.udDB605006.Value = CInt(DB605006)
            Me.txtDB605A07.Value = DB605A07

            If DB605B07 = "C" Then
                Me.chkDB605B07.Checked = True
            Else
                Me.chkDB605B07.Checked = False
            End If

            Me.chkDB605008.Checked = CBool(DB605008)

            Me.cmbDB606001.SelectedValue = DB606001
            Me.txtDB606004.Text = CStr(DB606004)
            Me.udDB606005.Value = CInt(DB606005)
            Me.udDB606006.Value = CInt(DB606006)
            Me.txtDB606A07.Value = DB606A07

            If DB606B07 = "C" Then
                Me.chkDB606B07.Checked = True
            Else
                Me.chkDB606B07.Checked = False
            End If

            Me.chkDB606008.Checked = CBool(DB606008)

            Me.cmbDB607001.SelectedValue = DB607001
            Me.txtDB607004.Text = CStr(DB607004)
            Me.udDB607005.Value = CInt(DB607005)
            Me.udDB607006.Value = CInt(DB607006)
            Me.txtDB607A07.Value = DB607A07

            If DB607B07 = "C" Then
                Me.chkDB607B07.Checked = True
            Else
                Me.chkDB607B07.Checked = False
            End If

            Me.chkDB607008.Checked = CBool(DB607008)

            Me.cmbDB608001.SelectedValue = DB608001
            Me.txtDB608004.Text = CStr(DB608004)
            Me.udDB608005.Value = CInt(DB608005)
            Me.udDB608006.Value = CInt(DB608006)
            Me.txtDB608A07.Value = DB608A07

            If DB608B07 = "C" Then
                Me.chkDB608B07.Checked = True
            Else
                Me.chkDB608B07.Checked = False
            End If

            Me.chkDB608008.Checked = CBool(DB608008)

            ' Row 609 is the last of the eight rows with the shared layout.
            Me.cmbDB609001.SelectedValue = DB609001
            Me.txtDB609004.Text = CStr(DB609004)
            Me.udDB609005.Value = CInt(DB609005)
            Me.udDB609006.Value = CInt(DB609006)
            Me.txtDB609A07.Value = DB609A07

            If DB609B07 = "C" Then
                Me.chkDB609B07.Checked = True
            Else
                Me.chkDB609B07.Checked = False
            End If

            Me.chkDB609008.Checked = CBool(DB609008)

            ' DB610001 is a single Value field after row 609, not another row of that layout.
            Me.txtDB610001.Value = DB610001


            ' The DC rows start here. Unlike the DF tick boxes, which are assigned directly, every
            ' DC tick box outside the monthly groups goes through CBool: 002, 003, 007, 013, 033,
            ' 058 and 076.
            Me.txtDC001001.Value = DC001001
            Me.chkDC001002.Checked = CBool(DC001002)
            Me.chkDC001003.Checked = CBool(DC001003)
            Me.txtDC001004.Value = DC001004
            Me.txtDC001005.Value = DC001005
            Me.txtDC001006.Value = DC001006
            Me.chkDC001007.Checked = CBool(DC001007)

            ' With upper bound 12 the array has 13 slots. Slot 0 is never used, so index cont
            ' matches month cont. The same array is reused for DC001008, DC001014 and DC001034.
            ' Each loop rewrites all twelve slots, so no flag carries over from the previous
            ' string.
            Dim impost(12) As String
            ' Each For resets cont, so its value never carries from one loop to the next. After
            ' each loop it holds 13.
            Dim cont As Integer

            ' The trimmed text is written back into DC001008 itself, so the stored value loses its
            ' leading and trailing spaces as a side effect of filling the form. Trimming first
            ' makes character 1 the first month even when the stored string starts with blanks.
            DC001008 = Trim(CStr(DC001008))

            ' Only positions 1 to 12 are read, so characters after the twelfth are ignored.
            ' Example: "1111111111110" trims to thirteen characters, all twelve months are
            ' checked, and the final "0" is never read.
            For cont = 1 To 12

                ' Mid returns an empty string past the end of the text. A flag string shorter than
                ' twelve characters therefore leaves the missing months unchecked instead of
                ' failing. Example: "101" checks months 1 and 3 and clears months 2 and 4 to 12.
                impost(cont) = Mid(CStr(DC001008), cont, 1)

            Next cont

            ' Only the character "1" checks a month. "0", a space, any other character or a
            ' missing position clears it. Every one of the twelve boxes is always set, so none
            ' keeps a state from a previous load.
            If impost(1) = "1" Then
                ' Box chkDC001008_n reads slot n, so the suffix of each control name has to match
                ' its month index. A box tied to another slot would show that month's flag.
                Me.chkDC001008_1.Checked = True
            Else
                Me.chkDC001008_1.Checked = False
            End If

            If impost(2) = "1" Then
                Me.chkDC001008_2.Checked = True
            Else
                Me.chkDC001008_2.Checked = False
            End If

            If impost(3) = "1" Then
                Me.chkDC001008_3.Checked = True
            Else
                Me.chkDC001008_3.Checked = False
            End If

            If impost(4) = "1" Then
                Me.chkDC001008_4.Checked = True
            Else
                Me.chkDC001008_4.Checked = False
            End If

            If impost(5) = "1" Then
                Me.chkDC001008_5.Checked = True
            Else
                Me.chkDC001008_5.Checked = False
            End If

            If impost(6) = "1" Then
                Me.chkDC001008_6.Checked = True
            Else
                Me.chkDC001008_6.Checked = False
            End If

            If impost(7) = "1" Then
                Me.chkDC001008_7.Checked = True
            Else
                Me.chkDC001008_7.Checked = False
            End If

            If impost(8) = "1" Then
                Me.chkDC001008_8.Checked = True
            Else
                Me.chkDC001008_8.Checked = False
            End If

            If impost(9) = "1" Then
                Me.chkDC001008_9.Checked = True
            Else
                Me.chkDC001008_9.Checked = False
            End If

            If impost(10) = "1" Then
                Me.chkDC001008_10.Checked = True
            Else
                Me.chkDC001008_10.Checked = False
            End If

            If impost(11) = "1" Then
                Me.chkDC001008_11.Checked = True
            Else
                Me.chkDC001008_11.Checked = False
            End If

            If impost(12) = "1" Then
                Me.chkDC001008_12.Checked = True
            Else
                Me.chkDC001008_12.Checked = False
            End If

            ' DC001009 to DC001012 are plain Value fields between the first two monthly groups.
            Me.txtDC001009.Value = DC001009
            Me.txtDC001010.Value = DC001010
            Me.txtDC001011.Value = DC001011
            Me.txtDC001012.Value = DC001012

            Me.chkDC001013.Checked = CBool(DC001013)

            ' This is the same parsing as for DC001008, including writing the trimmed text back
            ' into DC001014.
            DC001014 = Trim(CStr(DC001014))

            ' As in the DC001008 loop, every slot is overwritten when the conversion succeeds. If
            ' CStr fails on each pass and the handler resumes every time, the slots keep the flags
            ' read from DC001008, and the boxes below show those flags.
            For cont = 1 To 12

                impost(cont) = Mid(CStr(DC001014), cont, 1)

            Next cont

            ' Box chkDC001014_n reads slot n, the same mapping used for DC001008.
            If impost(1) = "1" Then
                Me.chkDC001014_1.Checked = True
            Else
                Me.chkDC001014_1.Checked = False
            End If

            If impost(2) = "1" Then
                Me.chkDC001014_2.Checked = True
            Else
                Me.chkDC001014_2.Checked = False
            End If

            If impost(3) = "1" Then
                Me.chkDC001014_3.Checked = True
            Else
                Me.chkDC001014_3.Checked = False
            End If

            If impost(4) = "1" Then
                Me.chkDC001014_4.Checked = True
            Else
                Me.chkDC001014_4.Checked = False
            End If

            If impost(5) = "1" Then
                Me.chkDC001014_5.Checked = True
            Else
                Me.chkDC001014_5.Checked = False
            End If

            If impost(6) = "1" Then
                Me.chkDC001014_6.Checked = True
            Else
                Me.chkDC001014_6.Checked = False
            End If

            If impost(7) = "1" Then
                Me.chkDC001014_7.Checked = True
            Else
                Me.chkDC001014_7.Checked = False
            End If

            If impost(8) = "1" Then
                Me.chkDC001014_8.Checked = True
            Else
                Me.chkDC001014_8.Checked = False
            End If

            If impost(9) = "1" Then
                Me.chkDC001014_9.Checked = True
            Else
                Me.chkDC001014_9.Checked = False
            End If

            If impost(10) = "1" Then
                Me.chkDC001014_10.Checked = True
            Else
                Me.chkDC001014_10.Checked = False
            End If

            If impost(11) = "1" Then
                Me.chkDC001014_11.Checked = True
            Else
                Me.chkDC001014_11.Checked = False
            End If

            If impost(12) = "1" Then
                Me.chkDC001014_12.Checked = True
            Else
                Me.chkDC001014_12.Checked = False
            End If

            ' DC001015 to DC001017 go to Text. From 018 to 032 everything is Value except the Text
            ' field at 022, with the pair A19 and B19 in place of 019.
            Me.txtDC001015.Text = DC001015
            Me.txtDC001016.Text = DC001016
            Me.txtDC001017.Text = DC001017
            Me.txtDC001018.Value = DC001018
            Me.txtDC001A19.Value = DC001A19
            Me.txtDC001B19.Value = DC001B19
            Me.txtDC001020.Value = DC001020
            Me.txtDC001021.Value = DC001021
            Me.txtDC001022.Text = DC001022
            Me.txtDC001023.Value = DC001023
            Me.txtDC001024.Value = DC001024
            Me.txtDC001025.Value = DC001025
            Me.txtDC001026.Value = DC001026
            Me.txtDC001027.Value = DC001027
            Me.txtDC001028.Value = DC001028
            Me.txtDC001029.Value = DC001029
            Me.txtDC001030.Value = DC001030
            Me.txtDC001031.Value = DC001031
            Me.txtDC001032.Value = DC001032

            Me.chkDC001033.Checked = CBool(DC001033)

            ' The same parsing is done once more for DC001034, and the trimmed text is stored back
            ' into the field.
            DC001034 = Trim(CStr(DC001034))

            For cont = 1 To 12

                impost(cont) = Mid(CStr(DC001034), cont, 1)

            Next cont

            ' This is the same month mapping for DC001034. Because each trimmed text is stored
            ' back, a second call on the same fields gives the same boxes: trimming an already
            ' trimmed string changes nothing.
            If impost(1) = "1" Then
                Me.chkDC001034_1.Checked = True
            Else
                Me.chkDC001034_1.Checked = False
            End If

            If impost(2) = "1" Then
                Me.chkDC001034_2.Checked = True
            Else
                Me.chkDC001034_2.Checked = False
            End If

            If impost(3) = "1" Then
                Me.chkDC001034_3.Checked = True
            Else
                Me.chkDC001034_3.Checked = False
            End If

            If impost(4) = "1" Then
                Me.chkDC001034_4.Checked = True
            Else
                Me.chkDC001034_4.Checked = False
            End If

            If impost(5) = "1" Then
                Me.chkDC001034_5.Checked = True
            Else
                Me.chkDC001034_5.Checked = False
            End If

            If impost(6) = "1" Then
                Me.chkDC001034_6.Checked = True
            Else
                Me.chkDC001034_6.Checked = False
            End If

            If impost(7) = "1" Then
                Me.chkDC001034_7.Checked = True
            Else
                Me.chkDC001034_7.Checked = False
            End If

            If impost(8) = "1" Then
                Me.chkDC001034_8.Checked = True
            Else
                Me.chkDC001034_8.Checked = False
            End If

            If impost(9) = "1" Then
                Me.chkDC001034_9.Checked = True
            Else
                Me.chkDC001034_9.Checked = False
            End If

            If impost(10) = "1" Then
                Me.chkDC001034_10.Checked = True
            Else
                Me.chkDC001034_10.Checked = False
            End If

            If impost(11) = "1" Then
                Me.chkDC001034_11.Checked = True
            Else
                Me.chkDC001034_11.Checked = False
            End If

            If impost(12) = "1" Then
                Me.chkDC001034_12.Checked = True
            Else
                Me.chkDC001034_12.Checked = False
            End If

            ' DC001049 to DC001053 use the same sequence of control kinds as AU001029 to AU001033
            ' in section H: Text, Text, combo, Text, combo.
            Me.txtDC001049.Text = DC001049
            Me.txtDC001050.Text = DC001050

            Me.cmbDC001051.SelectedValue = DC001051

            Me.txtDC001052.Text = DC001052

            Me.cmbDC001053.SelectedValue = DC001053

            ' 054 to 057 are Value fields. The tick box 058 goes through CBool, and 059 is Value
            ' again.
            Me.txtDC001054.Value = DC001054
            Me.txtDC001055.Value = DC001055
            Me.txtDC001056.Value = DC001056
            Me.txtDC001057.Value = DC001057

            Me.chkDC001058.Checked = CBool(DC001058)

            Me.txtDC001059.Value = DC001059

            ' DC001071 starts the last DC group: a combo, four Text fields and the CBool tick box
            ' 076.
            Me.cmbDC001071.SelectedValue = DC001071

            Me.txtDC001072.Text = DC001072
            Me.txtDC001073.Text = DC001073
            Me.txtDC001074.Text = DC001074
            Me.txtDC001075.Text = DC001075

            Me.chkDC001076.Checked = CBool(DC001076)

            ' The DF fields start here. Their tick boxes at 818, 854, 855, 889 and 895 are
            ' assigned without CBool.
            Me.txtDF001801.Value = DF001801
            Me.txtDF001802.Value = DF001802

            Me.txtDF001803.Value = DF001803
            Me.txtDF001804.Value = DF001804
            Me.txtDF001805.Value = DF001805
            Me.txtDF001806.Value = DF001806
            Me.txtDF001807.Value = DF001807
            Me.txtDF001808.Value = DF001808
            Me.txtDF001809.Value = DF001809
            Me.txtDF001810.Value = DF001810
            Me.txtDF001811.Value = DF001811
            Me.txtDF001812.Value = DF001812
            Me.txtDF001813.Value = DF001813
            Me.txtDF001814.Text = DF001814
            Me.txtDF001815.Text = DF001815
            Me.txtDF001816.Value = DF001816
            Me.txtDF001817.Value = DF001817

            ' chkDF001818 is set directly from the field. For a non-Boolean field, the implicit
            ' conversion gives the same result CBool would.
            Me.chkDF001818.Checked = DF001818

            Me.txtDF001819.Text = DF001819

            ' The A/B pairs 20, 21 and 22 each fill two Value fields under one number.
            Me.txtDF001A20.Value = DF001A20
            Me.txtDF001B20.Value = DF001B20

            Me.txtDF001A21.Value = DF001A21
            Me.txtDF001B21.Value = DF001B21

            Me.txtDF001A22.Value = DF001A22
            Me.txtDF001B22.Value = DF001B22

            Me.txtDF001823.Value = DF001823

            Me.txtDF001824.Value = DF001824

            Me.txtDF001825.Text = DF001825

            Me.txtDF001826.Value = DF001826

            Me.txtDF001827.Value = DF001827

            Me.txtDF001828.Value = DF001828

            Me.txtDF001829.Text = DF001829

            Me.txtDF001830.Value = DF001830

            Me.txtDF001831.Text = DF001831

            Me.txtDF001832.Value = DF001832

            Me.txtDF001833.Text = DF001833

            Me.txtDF001834.Text = DF001834

            ' The pairs 35, 36 and 37 follow the same two-Value pattern as 20 to 22.
            Me.txtDF001A35.Value = DF001A35
            Me.txtDF001B35.Value = DF001B35

            Me.txtDF001A36.Value = DF001A36
            Me.txtDF001B36.Value = DF001B36

            Me.txtDF001A37.Value = DF001A37
            Me.txtDF001B37.Value = DF001B37


            ' From 838 to 853, Value and Text fields are interleaved. The Text fields are at 841,
            ' 845, 850, 852 and 853.
            Me.txtDF001838.Value = DF001838
            Me.txtDF001839.Value = DF001839
            Me.txtDF001840.Value = DF001840
            Me.txtDF001841.Text = DF001841
            Me.txtDF001842.Value = DF001842
            Me.txtDF001843.Value = DF001843
            Me.txtDF001844.Value = DF001844
            Me.txtDF001845.Text = DF001845
            Me.txtDF001846.Value = DF001846
            Me.txtDF001847.Value = DF001847
            Me.txtDF001848.Value = DF001848
            Me.txtDF001849.Value = DF001849
            Me.txtDF001850.Text = DF001850
            Me.txtDF001851.Value = DF001851
            Me.txtDF001852.Text = DF001852
            Me.txtDF001853.Text = DF001853

            ' 854 and 855 are two tick boxes in a row, both assigned directly.
            Me.chkDF001854.Checked = DF001854

            Me.chkDF001855.Checked = DF001855

            Me.txtDF001856.Text = DF001856

            ' The pairs 57, 58 and 59 each fill two Value fields.
            Me.txtDF001A57.Value = DF001A57
            Me.txtDF001B57.Value = DF001B57

            Me.txtDF001A58.Value = DF001A58
            Me.txtDF001B58.Value = DF001B58


            Me.txtDF001A59.Value = DF001A59
            Me.txtDF001B59.Value = DF001B59

            ' From 860 to 874 the fields are Value except the Text fields at 863, 867, 870, 872
            ' and 873.
            Me.txtDF001860.Value = DF001860
            Me.txtDF001861.Value = DF001861
            Me.txtDF001862.Value = DF001862
            Me.txtDF001863.Text = DF001863
            Me.txtDF001864.Value = DF001864
            Me.txtDF001865.Value = DF001865
            Me.txtDF001866.Value = DF001866
            Me.txtDF001867.Text = DF001867
            Me.txtDF001868.Value = DF001868
            Me.txtDF001869.Value = DF001869
            Me.txtDF001870.Text = DF001870
            Me.txtDF001871.Value = DF001871
            Me.txtDF001872.Text = DF001872
            Me.txtDF001873.Text = DF001873
            Me.txtDF001874.Value = DF001874

            Me.txtDF001A75.Value = DF001A75
            Me.txtDF001B75.Value = DF001B75

            ' 876 to 882 and, after the pair 83, 884 to 888 switch between Value and Text, so a
            ' field moved within them may change its control kind.
            Me.txtDF001876.Value = DF001876
            Me.txtDF001877.Text = DF001877
            Me.txtDF001878.Value = DF001878
            Me.txtDF001879.Text = DF001879
            Me.txtDF001880.Text = DF001880
            Me.txtDF001881.Value = DF001881
            Me.txtDF001882.Value = DF001882

            Me.txtDF001A83.Value = DF001A83
            Me.txtDF001B83.Value = DF001B83

            Me.txtDF001884.Value = DF001884
            Me.txtDF001885.Text = DF001885
            Me.txtDF001886.Value = DF001886
            Me.txtDF001887.Text = DF001887
            Me.txtDF001888.Value = DF001888
            ' chkDF001889 and chkDF001895 sit inside runs of Value fields and are assigned
            ' directly.
            Me.chkDF001889.Checked = DF001889
            Me.txtDF001890.Value = DF001890
            Me.txtDF001891.Value = DF001891
            Me.txtDF001892.Value = DF001892
            Me.txtDF001893.Value = DF001893
            Me.txtDF001894.Value = DF001894
            Me.chkDF001895.Checked = DF001895
            ' In the pairs 96 and 97, the A half goes to Value and the B half goes to Text. The
            ' other DF pairs put both halves in Value.
            Me.txtDF001A96.Value = DF001A96
            Me.txtDF001B96.Text = DF001B96
            Me.txtDF001A97.Value = DF001A97
            Me.txtDF001B97.Text = DF001B97
            Me.txtDF001898.Value = DF001898
            Me.txtDF001899.Value = DF001899

            ' DF001900 to DF001911 are twelve Value fields. The Text fields 914 and 915 and the
            ' Value field 916 end the DF series.
            Me.txtDF001900.Value = DF001900
            Me.txtDF001901.Value = DF001901
            Me.txtDF001902.Value = DF001902
            Me.txtDF001903.Value = DF001903
            Me.txtDF001904.Value = DF001904
            Me.txtDF001905.Value = DF001905
            Me.txtDF001906.Value = DF001906
            Me.txtDF001907.Value = DF001907
            Me.txtDF001908.Value = DF001908
            Me.txtDF001909.Value = DF001909
            Me.txtDF001910.Value = DF001910
            Me.txtDF001911.Value = DF001911
            Me.txtDF001914.Text = DF001914
            Me.txtDF001915.Text = DF001915
            Me.txtDF001916.Value = DF001916

            ' DN001001 to DN001043 are forty-three Text fields with no explicit conversion. Each
            ' box shows its field as it converts to a string.
            Me.txtDN001001.Text = DN001001
            Me.txtDN001002.Text = DN001002
            Me.txtDN001003.Text = DN001003
            Me.txtDN001004.Text = DN001004
            Me.txtDN001005.Text = DN001005
            Me.txtDN001006.Text = DN001006
            Me.txtDN001007.Text = DN001007
            Me.txtDN001008.Text = DN001008
            Me.txtDN001009.Text = DN001009
            Me.txtDN001010.Text = DN001010
            Me.txtDN001011.Text = DN001011
            Me.txtDN001012.Text = DN001012
            Me.txtDN001013.Text = DN001013
            Me.txtDN001014.Text = DN001014
            Me.txtDN001015.Text = DN001015
            Me.txtDN001016.Text = DN001016
            Me.txtDN001017.Text = DN001017
            Me.txtDN001018.Text = DN001018
            Me.txtDN001019.Text = DN001019
            Me.txtDN001020.Text = DN001020
            Me.txtDN001021.Text = DN001021
            Me.txtDN001022.Text = DN001022
            Me.txtDN001023.Text = DN001023
            Me.txtDN001024.Text = DN001024
            Me.txtDN001025.Text = DN001025
            Me.txtDN001026.Text = DN001026
            Me.txtDN001027.Text = DN001027
            Me.txtDN001028.Text = DN001028
            Me.txtDN001029.Text = DN001029
            Me.txtDN001030.Text = DN001030
            Me.txtDN001031.Text = DN001031
            Me.txtDN001032.Text = DN001032
            Me.txtDN001033.Text = DN001033
            Me.txtDN001034.Text = DN001034
            Me.txtDN001035.Text = DN001035
            Me.txtDN001036.Text = DN001036
            Me.txtDN001037.Text = DN001037
            Me.txtDN001038.Text = DN001038
            Me.txtDN001039.Text = DN001039
            Me.txtDN001040.Text = DN001040
            Me.txtDN001041.Text = DN001041
            Me.txtDN001042.Text = DN001042
            Me.txtDN001043.Text = DN001043

            ' The annotations field is filled only as part of section G. With section G off, it
            ' keeps its previous text even when section H is on.
            Me.txtANNOTAZIONI.Text = ANNOTAZIONI

        End If

        ' This leaves before the handler label, so a successful run neither resets the cursor nor
        ' calls GestioneERRORE.
        Exit Sub
' Only the On Error statement at the top leads here, since the Exit Sub above keeps normal flow
' out. Err still describes the failing statement at this point, so its number and text are passed
' to the handler before Resume Next clears them. The literal "RiempiCampiGH" in that call names
' this method and has to change with it.
Riemp_Error:
        ' The cursor goes back to the default before the handler runs. Whatever cursor was current
        ' is gone while the error is reported, and it stays gone if execution resumes.
        Cursor.Current = System.Windows.Forms.Cursors.Default

        ' When the shared handler returns anything other than "N", Resume Next continues with the
        ' statement after the one that failed. One bad value then leaves only its own control
        ' unfilled, and the rest of the form still loads. When it returns "N", the sub ends here,
        ' and every control after the failing one keeps its previous content.
        If GestioneERRORE(Err.Number, Err.Description, "RiempiCampiGH", False) <> "N" Then Resume Next

    End Sub
End Class
