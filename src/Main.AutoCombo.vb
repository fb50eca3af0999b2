Imports System.IO
Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    ''' <summary>
    ''' Picking a car resets the other category lists to their "Auswählen" placeholder so only one
    ''' category shows a selection at a time. It then loads that car's handling line into the fields
    ''' and its picture into the viewer.
    ''' </summary>
    Private Sub AutoCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoCombo.Click

        ' These four resets run before anything is read, so they take effect even when loading the
        ' handling line fails below. BooteCombo is reset through its Caption and the other three
        ' lists through SelectedText, so a change to how a placeholder is shown has to be made for
        ' each list separately.
        BooteCombo.Caption = "Auswählen"
        RadCombo.SelectedText = "Auswählen"
        FlugCombo.SelectedText = "Auswählen"
        SonstigesCombo.SelectedText = "Auswählen"


        ' ListBox1's SelectedIndex is used below as the line number in handling.dat, so ListBox1
        ' must list cars in the same order as the file's lines. If the name is not in ListBox1,
        ' SelectedIndex is -1, lines(-1) throws, and the Catch leaves every field as it was.
        ListBox1.SelectedItem = AutoCombo.SelectedItem




        ' fields has no declared type, so it holds the String array that Split returns, and each
        ' fields(n) below is a late-bound index. Setting ListBox1 above also decides which line
        ' ButtonItem1 and ButtonItem6 overwrite next, because both write at
        ' ListBox1.SelectedIndex. Picking a car here therefore chooses both the values shown and
        ' the line a later save replaces.
        Dim fields

        ' Any exception ends the copying at the field that caused it. Fields assigned before that
        ' point show the new car, and the rest keep the previous car's values.
        Try
            ' The whole file is read again on every click. The path is built from the current working
            ' directory, not the program's folder, so it depends on where the process was started
            ' from.
            Dim lines() As String = System.IO.File.ReadAllLines(CurDir() & "\data\handling.dat")

            ' SelectedIndex counts from 0, so the car at list position 5 reads the sixth line. A
            ' file with fewer lines than the index throws just as -1 does: position 120 in a
            ' 100-line file, for example, changes no box. The local handling.dat read here is the
            ' file that ButtonItem6, ButtonItem7 and ButtonItem37 replace, so after those actions
            ' the values come from their source copy.
            Dim line As String = lines(ListBox1.SelectedIndex)

            ' The separator is exactly three spaces. A line using tabs or a different number of
            ' spaces splits into a different count of fields, and every later index shifts.
            ' fields(0) is not copied into any box.
            fields = Split(line, "   ")

            ' Indexes 1 to 36 must stay in file column order, so a line needs at least 37 fields
            ' to fill every box. With 20 fields, for example, boxes up to trbias fill and
            ' everything from SuspensionForce on is left unchanged.
            massetxt.Text = fields(1)
            ' Values are copied as raw text with no parsing or range check. A non-numeric column
            ' is shown as it is and is written back unchanged when saved.
            dragtxt.Text = fields(2)
            supertxt.Text = fields(3)
            ' These three values go to the separate masse window, not to this form.
            masse.xtxt.Text = fields(4)
            ' The masse boxes are filled whether or not that window is open. ButtonItem17 only
            ' shows it, so the values are already in place when it appears.
            masse.ytxt.Text = fields(5)
            masse.ztxt.Text = fields(6)
            ' From fields(7) on, the boxes belong to this form again. The save handlers write
            ' masse.xtxt, ytxt and ztxt in positions 4 to 6 as well, so field index and save
            ' position match for every box.
            driverbiastxt.Text = fields(7)
            drivergearstxt.Text = fields(8)
            dirverforcetxt.Text = fields(9)
            inertiatxt.Text = fields(10)
            kmhtxt.Text = fields(11)
            Brakeforcetxt.Text = fields(12)
            Brakebiastxt.Text = fields(13)
            thbtxt.Text = fields(14)
            locktxt.Text = fields(15)
            ' The five tr boxes take the consecutive columns 16 to 20. Inserting a new column
            ' anywhere before them would require shifting every later index here and in the join
            ' of both save handlers by one.
            trcurvemax.Text = fields(16)
            trcurvemin.Text = fields(17)
            trcurvelat.Text = fields(18)
            trspring.Text = fields(19)
            trbias.Text = fields(20)
            SuspensionForce.Text = fields(21)
            SCompDamp.Text = fields(22)
            SRebound.Text = fields(23)
            upperlimit.Text = fields(24)
            lowerlimit.Text = fields(25)
            raise.Text = fields(26)
            sbias.Text = fields(27)
            colision.Text = fields(28)
            waffe.Text = fields(29)
            deform.Text = fields(30)
            motor.Text = fields(31)
            ' TextBox1 to TextBox5 take the last five columns, 32 to 36, in the numeric order of
            ' their names. The save handlers append them in that same order at the end of the
            ' line.
            TextBox1.Text = fields(32)
            TextBox2.Text = fields(33)
            TextBox3.Text = fields(34)
            TextBox4.Text = fields(35)
            ' fields(36) is the last column read. ButtonItem1 and ButtonItem6 write back exactly
            ' 37 fields: the list item name followed by these 36 boxes. Any column after
            ' fields(36) goes into no box and is lost from that line on the next save.
            TextBox5.Text = fields(36)
        Catch
            ' Err.Description holds the message of the exception that ended the Try. Execution
            ' then continues to the picture choice below, so the viewer still switches to the new
            ' car even when its values failed to load.
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try

        ' The image is chosen only by comparing the selected item with these literal names. A car
        ' not listed here leaves the viewer showing the previous picture. Resource names do not
        ' follow the item names, so each car needs its own explicit branch.
        If AutoCombo.SelectedItem = ("ADMIRAL") Then

            ' The branches are tested from top to bottom and the first match wins. Each name that
            ' Main_Load adds to AutoCombo has a branch here, so a car added to that list also
            ' needs its own branch here to show a picture.
            viewer.PictureBox1.Image = My.Resources.ADMIRAL
        ElseIf AutoCombo.SelectedItem = ("AIRTUG") Then

            viewer.PictureBox1.Image = My.Resources.airtug

        ElseIf AutoCombo.SelectedItem = ("AMBULANCE") Then

            viewer.PictureBox1.Image = My.Resources.Ambulance

        ElseIf AutoCombo.SelectedItem = ("BANSHEE") Then

            viewer.PictureBox1.Image = My.Resources.Banshee

        ElseIf AutoCombo.SelectedItem = ("BENSON") Then

            viewer.PictureBox1.Image = My.Resources.benson

        ElseIf AutoCombo.SelectedItem = ("BIFF") Then

            viewer.PictureBox1.Image = My.Resources.Biff

        ElseIf AutoCombo.SelectedItem = ("BLISTA") Then

            viewer.PictureBox1.Image = My.Resources.Blista

        ElseIf AutoCombo.SelectedItem = ("BOBCAT") Then

            viewer.PictureBox1.Image = My.Resources.Bobcat

        ElseIf AutoCombo.SelectedItem = ("BOXVILLE") Then

            viewer.PictureBox1.Image = My.Resources.Boxville

        ElseIf AutoCombo.SelectedItem = ("BUCCANEER") Then

            ' BUCCANEER loads the resource named buccanger. My.Resources exposes each resource as
            ' a generated property, so renaming the resource without changing this reference stops
            ' the project from compiling.
            viewer.PictureBox1.Image = My.Resources.buccanger

        ElseIf AutoCombo.SelectedItem = ("BURRITO") Then

            viewer.PictureBox1.Image = My.Resources.burrito

        ElseIf AutoCombo.SelectedItem = ("BURRITO2") Then

            ' BURRITO2 reuses the BURRITO picture.
            viewer.PictureBox1.Image = My.Resources.burrito

        ElseIf AutoCombo.SelectedItem = ("BUS") Then

            viewer.PictureBox1.Image = My.Resources.bus

        ElseIf AutoCombo.SelectedItem = ("CABBY") Then

            viewer.PictureBox1.Image = My.Resources.cabby

        ElseIf AutoCombo.SelectedItem = ("CAVCADE") Then

            viewer.PictureBox1.Image = My.Resources.cavalcade

        ElseIf AutoCombo.SelectedItem = ("CHAVOS") Then

            viewer.PictureBox1.Image = My.Resources.chavos

        ElseIf AutoCombo.SelectedItem = ("COGNOS") Then

            ' The item text COGNOS maps to the resource congnoscenti. A search for the item text
            ' alone will not find this picture.
            viewer.PictureBox1.Image = My.Resources.congnoscenti

        ElseIf AutoCombo.SelectedItem = ("COMET") Then

            viewer.PictureBox1.Image = My.Resources.comet
        ElseIf AutoCombo.SelectedItem = ("CONTENDER") Then

            ' CONTENDER's picture is stored under the resource name e109.
            viewer.PictureBox1.Image = My.Resources.e109
        ElseIf AutoCombo.SelectedItem = ("COQUETTE") Then

            viewer.PictureBox1.Image = My.Resources.coquette
        ElseIf AutoCombo.SelectedItem = ("DF8") Then

            viewer.PictureBox1.Image = My.Resources.df8

        ElseIf AutoCombo.SelectedItem = ("DILETT") Then

            viewer.PictureBox1.Image = My.Resources.dilettante

        ElseIf AutoCombo.SelectedItem = ("DUKES") Then

            viewer.PictureBox1.Image = My.Resources.dukes

        ElseIf AutoCombo.SelectedItem = ("EMPEROR") Then

            viewer.PictureBox1.Image = My.Resources.emperor

        ElseIf AutoCombo.SelectedItem = ("EMPEROR2") Then

            viewer.PictureBox1.Image = My.Resources.emperor2

        ElseIf AutoCombo.SelectedItem = ("ESPERANT") Then

            viewer.PictureBox1.Image = My.Resources.esperanto

        ElseIf AutoCombo.SelectedItem = ("FACTION") Then

            viewer.PictureBox1.Image = My.Resources.faction

        ElseIf AutoCombo.SelectedItem = ("FBI") Then

            viewer.PictureBox1.Image = My.Resources.fbi

        ElseIf AutoCombo.SelectedItem = ("FELTZER") Then

            viewer.PictureBox1.Image = My.Resources.feltzer

        ElseIf AutoCombo.SelectedItem = ("FEROCI") Then

            viewer.PictureBox1.Image = My.Resources.feroci

        ElseIf AutoCombo.SelectedItem = ("FIRETRUK") Then

            viewer.PictureBox1.Image = My.Resources.firetruk

        ElseIf AutoCombo.SelectedItem = ("FLATBED") Then

            viewer.PictureBox1.Image = My.Resources.flatbed

        ElseIf AutoCombo.SelectedItem = ("FORTUNE") Then

            viewer.PictureBox1.Image = My.Resources.fortune

        ElseIf AutoCombo.SelectedItem = ("FORKLIFT") Then

            viewer.PictureBox1.Image = My.Resources.forklift

        ElseIf AutoCombo.SelectedItem = ("FUTO") Then

            viewer.PictureBox1.Image = My.Resources.futo

        ElseIf AutoCombo.SelectedItem = ("FXT") Then

            viewer.PictureBox1.Image = My.Resources.fxt

        ElseIf AutoCombo.SelectedItem = ("HABANERO") Then

            viewer.PictureBox1.Image = My.Resources.habanero

        ElseIf AutoCombo.SelectedItem = ("HAKUMAI") Then

            viewer.PictureBox1.Image = My.Resources.hakumai

        ElseIf AutoCombo.SelectedItem = ("HUNTLEY") Then

            viewer.PictureBox1.Image = My.Resources.huntley

        ElseIf AutoCombo.SelectedItem = ("INFERNUS") Then

            viewer.PictureBox1.Image = My.Resources.infernus

        ElseIf AutoCombo.SelectedItem = ("INGOT") Then

            viewer.PictureBox1.Image = My.Resources.ingot

        ElseIf AutoCombo.SelectedItem = ("INTRUDER") Then

            viewer.PictureBox1.Image = My.Resources.intruder

        ElseIf AutoCombo.SelectedItem = ("LANSTALK") Then

            viewer.PictureBox1.Image = My.Resources.landstalker

        ElseIf AutoCombo.SelectedItem = ("LOKUS") Then

            viewer.PictureBox1.Image = My.Resources.lokus

        ElseIf AutoCombo.SelectedItem = ("MANANA") Then

            viewer.PictureBox1.Image = My.Resources.manana

        ElseIf AutoCombo.SelectedItem = ("MARBELLA") Then

            viewer.PictureBox1.Image = My.Resources.marbella

        ElseIf AutoCombo.SelectedItem = ("MERIT") Then

            viewer.PictureBox1.Image = My.Resources.merit

        ElseIf AutoCombo.SelectedItem = ("MINIVAN") Then

            viewer.PictureBox1.Image = My.Resources.minivan

        ElseIf AutoCombo.SelectedItem = ("MOONBEAM") Then

            viewer.PictureBox1.Image = My.Resources.moonbeam

        ElseIf AutoCombo.SelectedItem = ("MRTASTY") Then

            viewer.PictureBox1.Image = My.Resources.mrtasty

        ElseIf AutoCombo.SelectedItem = ("EMPEROR2") Then

            viewer.PictureBox1.Image = My.Resources.emperor2

        ElseIf AutoCombo.SelectedItem = ("MULE") Then

            viewer.PictureBox1.Image = My.Resources.mule

        ElseIf AutoCombo.SelectedItem = ("NOOSE") Then

            viewer.PictureBox1.Image = My.Resources.noose

        ElseIf AutoCombo.SelectedItem = ("ORACLE") Then

            viewer.PictureBox1.Image = My.Resources.oracle

        ElseIf AutoCombo.SelectedItem = ("PACKER") Then

            viewer.PictureBox1.Image = My.Resources.packer

        ElseIf AutoCombo.SelectedItem = ("PATRIOT") Then

            viewer.PictureBox1.Image = My.Resources.patriot

        ElseIf AutoCombo.SelectedItem = ("PERENNIAL") Then

            viewer.PictureBox1.Image = My.Resources.perennial

        ElseIf AutoCombo.SelectedItem = ("PEYOTE") Then

            viewer.PictureBox1.Image = My.Resources.peyote

        ElseIf AutoCombo.SelectedItem = ("PHANTOM") Then

            viewer.PictureBox1.Image = My.Resources.phantom

        ElseIf AutoCombo.SelectedItem = ("PINNACLE") Then

            viewer.PictureBox1.Image = My.Resources.pinnacle

        ElseIf AutoCombo.SelectedItem = ("PMP600") Then

            viewer.PictureBox1.Image = My.Resources.pmp600

        ElseIf AutoCombo.SelectedItem = ("POLICE") Then

            viewer.PictureBox1.Image = My.Resources.police

        ElseIf AutoCombo.SelectedItem = ("POLICE2") Then

            viewer.PictureBox1.Image = My.Resources.police2

        ElseIf AutoCombo.SelectedItem = ("POLPAT") Then

            ' POLPAT has its own polpatriot picture rather than reusing patriot. This differs from
            ' BURRITO2, which shares the BURRITO image.
            viewer.PictureBox1.Image = My.Resources.polpatriot

        ElseIf AutoCombo.SelectedItem = ("PONY") Then

            viewer.PictureBox1.Image = My.Resources.pony

        ElseIf AutoCombo.SelectedItem = ("PREMIER") Then

            viewer.PictureBox1.Image = My.Resources.premir

        ElseIf AutoCombo.SelectedItem = ("PRES") Then

            viewer.PictureBox1.Image = My.Resources.pres

        ElseIf AutoCombo.SelectedItem = ("PRIMO") Then

            viewer.PictureBox1.Image = My.Resources.primo

        ElseIf AutoCombo.SelectedItem = ("RANCHER") Then

            viewer.PictureBox1.Image = My.Resources.rancher

        ElseIf AutoCombo.SelectedItem = ("REBLA") Then

            viewer.PictureBox1.Image = My.Resources.rebla

        ElseIf AutoCombo.SelectedItem = ("RIPLEY") Then

            viewer.PictureBox1.Image = My.Resources.ripley

        ElseIf AutoCombo.SelectedItem = ("ROMAN") Then

            viewer.PictureBox1.Image = My.Resources.rom

        ElseIf AutoCombo.SelectedItem = ("ROMERO") Then

            viewer.PictureBox1.Image = My.Resources.romero

        ElseIf AutoCombo.SelectedItem = ("RUINER") Then

            viewer.PictureBox1.Image = My.Resources.ruiner

        ElseIf AutoCombo.SelectedItem = ("SABRE") Then

            viewer.PictureBox1.Image = My.Resources.sabre

        ElseIf AutoCombo.SelectedItem = ("SABRE2") Then

            viewer.PictureBox1.Image = My.Resources.sabre2

        ElseIf AutoCombo.SelectedItem = ("SABREGT") Then

            viewer.PictureBox1.Image = My.Resources.sabregt

        ElseIf AutoCombo.SelectedItem = ("SCHAFTER") Then

            viewer.PictureBox1.Image = My.Resources.schafter

        ElseIf AutoCombo.SelectedItem = ("SENTINEL") Then

            viewer.PictureBox1.Image = My.Resources.sentinel

        ElseIf AutoCombo.SelectedItem = ("SOLAIR") Then

            viewer.PictureBox1.Image = My.Resources.solair

        ElseIf AutoCombo.SelectedItem = ("SPEEDO") Then

            viewer.PictureBox1.Image = My.Resources.speedo

        ElseIf AutoCombo.SelectedItem = ("STALLION") Then

            viewer.PictureBox1.Image = My.Resources.stalion

        ElseIf AutoCombo.SelectedItem = ("STEED") Then

            viewer.PictureBox1.Image = My.Resources.steed

        ElseIf AutoCombo.SelectedItem = ("STOCKADE") Then

            viewer.PictureBox1.Image = My.Resources.stockade

        ElseIf AutoCombo.SelectedItem = ("STRATUM") Then

            viewer.PictureBox1.Image = My.Resources.stratum

        ElseIf AutoCombo.SelectedItem = ("STRETCH") Then

            viewer.PictureBox1.Image = My.Resources.stretch

        ElseIf AutoCombo.SelectedItem = ("SULTAN") Then

            viewer.PictureBox1.Image = My.Resources.sultan

        ElseIf AutoCombo.SelectedItem = ("SULTANRS") Then

            viewer.PictureBox1.Image = My.Resources.sultanrs

        ElseIf AutoCombo.SelectedItem = ("SUPERGT") Then

            viewer.PictureBox1.Image = My.Resources.supergt

        ElseIf AutoCombo.SelectedItem = ("SWAT") Then

            ' SWAT shows the nstockade resource.
            viewer.PictureBox1.Image = My.Resources.nstockade

        ElseIf AutoCombo.SelectedItem = ("TAXI") Then

            viewer.PictureBox1.Image = My.Resources.taxi

        ElseIf AutoCombo.SelectedItem = ("TAXI2") Then

            ' TAXI and TAXI2 use two separate resources, taxi and taxi2. Each variant therefore
            ' shows its own picture.
            viewer.PictureBox1.Image = My.Resources.taxi2

        ElseIf AutoCombo.SelectedItem = ("TRASH") Then

            viewer.PictureBox1.Image = My.Resources.trash

        ElseIf AutoCombo.SelectedItem = ("TURISMO") Then

            viewer.PictureBox1.Image = My.Resources.turismo

        ElseIf AutoCombo.SelectedItem = ("URANUS") Then

            viewer.PictureBox1.Image = My.Resources.uranus

        ElseIf AutoCombo.SelectedItem = ("VIGERO") Then

            viewer.PictureBox1.Image = My.Resources.vigero

        ElseIf AutoCombo.SelectedItem = ("VIGERO2") Then

            ' VIGERO2 loads the resource named viegro2. This name must be kept as it stands for
            ' the generated property to resolve.
            viewer.PictureBox1.Image = My.Resources.viegro2

        ElseIf AutoCombo.SelectedItem = ("VINCENT") Then

            viewer.PictureBox1.Image = My.Resources.vincent

        ElseIf AutoCombo.SelectedItem = ("VIRGO") Then

            viewer.PictureBox1.Image = My.Resources.virgo

        ElseIf AutoCombo.SelectedItem = ("VOODOO") Then

            viewer.PictureBox1.Image = My.Resources.voodoo

        ElseIf AutoCombo.SelectedItem = ("WASHINGTON") Then

            viewer.PictureBox1.Image = My.Resources.washington

        ElseIf AutoCombo.SelectedItem = ("WILLARD") Then

            viewer.PictureBox1.Image = My.Resources.willard

        ElseIf AutoCombo.SelectedItem = ("YANKEE") Then

            ' YANKEE maps to the resource jankee, so the item text and the resource name differ
            ' here too. This is the last branch; after it the handler ends with no further work.
            viewer.PictureBox1.Image = My.Resources.jankee

        End If

    End Sub

End Class
