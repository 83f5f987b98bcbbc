''' <summary>
''' Lets the user build a rock-sample search from free-text boxes and drop-down lists, then runs it.
''' The load handler fills the drop-down choices once for each form instance. The search button
''' copies every input into the shared Search fields, shortens four long texture labels to their
''' bare names, wraps each value in % wildcards and then calls Query1, which takes no arguments. The
''' clear button empties the inputs but leaves the Search fields as the last search set them. The
''' close button hides the form rather than closing it, so the same instance can be shown again with
''' its lists and entries intact.
''' </summary>
Public Class QueryPetro
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any error here or inside Query1 jumps to the end, which shows its message. The shared
        ' Search fields may then be left partly updated.
        On Error GoTo HandleErr

        ' Combo boxes are read through their Text, so a typed value is used just like a picked
        ' one, and nothing is validated here.
        SearchRockName = TextBox1.Text
        SearchGroup = ComboBox1.Text
        SearchFamily = TextBox4.Text
        SearchTexture = ComboBox2.Text
        SearchStructure = ComboBox3.Text
        SearchMin1 = ComboBox4.Text
        SearchMin2 = ComboBox5.Text
        SearchMin3 = ComboBox6.Text
        SearchOccur = ComboBox7.Text
        SearchComments = TextBox9.Text
        SearchID = TextBox2.Text

        ' The texture list puts grain-size ranges in its labels, and these exact-match tests cut a
        ' label back to the bare name before wildcards are added. They must run first, because
        ' once a value is wrapped in % it can no longer equal any label. Text that differs from a
        ' label in any way, even by one space, passes through unchanged.
        If SearchTexture = "Crystalline >0.2mm" Then SearchTexture = "Crystalline"
        If SearchTexture = "Microcrystalline 0.01 to 0.2mm" Then SearchTexture = "Microcrystalline"
        If SearchTexture = "Cryptocrystalline <0.01mm" Then SearchTexture = "Cryptocrystalline"
        If SearchTexture = "Recrystallized (overprinted)" Then SearchTexture = "Recrystallized"

        ' Each field becomes a pattern in the wildcard form of SQL LIKE, where % stands for any
        ' run of characters. An empty box becomes "%" alone, which matches any value and so adds
        ' no restriction. A box holding "qua" becomes "%qua%", which matches any value containing
        ' it.
        If SearchRockName = "" Then SearchRockName = "%" Else SearchRockName = "%" & SearchRockName & "%"
        If SearchGroup = "" Then SearchGroup = "%" Else SearchGroup = "%" & SearchGroup & "%"
        If SearchFamily = "" Then SearchFamily = "%" Else SearchFamily = "%" & SearchFamily & "%"
        If SearchTexture = "" Then SearchTexture = "%" Else SearchTexture = "%" & SearchTexture & "%"
        If SearchStructure = "" Then SearchStructure = "%" Else SearchStructure = "%" & SearchStructure & "%"
        If SearchMin1 = "" Then SearchMin1 = "%" Else SearchMin1 = "%" & SearchMin1 & "%"
        If SearchMin2 = "" Then SearchMin2 = "%" Else SearchMin2 = "%" & SearchMin2 & "%"
        If SearchMin3 = "" Then SearchMin3 = "%" Else SearchMin3 = "%" & SearchMin3 & "%"
        If SearchOccur = "" Then SearchOccur = "%" Else SearchOccur = "%" & SearchOccur & "%"
        If SearchComments = "" Then SearchComments = "%" Else SearchComments = "%" & SearchComments & "%"
        If SearchID = "" Then SearchID = "%" Else SearchID = "%" & SearchID & "%"

        ' Query1 is called with no arguments, so the criteria prepared above are passed to it in
        ' the shared Search fields.
        Call Query1()
        ' Without this exit, a successful search would fall through into the handler and show an
        ' error box with an empty message.
        Exit Sub
HandleErr:
        MsgBox(Err.Description, MsgBoxStyle.OkOnly, "Error getting data")
    End Sub

    ''' <summary>
    ''' Adds the fixed choices for each drop-down. Load runs once per form instance, and Button3
    ''' only hides the form, so the lists are not filled twice while the instance lives. Each of the
    ''' three mineral boxes is filled from its own separate list.
    ''' </summary>
    Private Sub QueryPetro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("Igneous")
        ComboBox1.Items.Add("Metamorphic")
        ComboBox1.Items.Add("Sedimentary")
        ComboBox2.Items.Add("Crystalline >0.2mm")
        ComboBox2.Items.Add("Microcrystalline 0.01 to 0.2mm")
        ComboBox2.Items.Add("Cryptocrystalline <0.01mm")
        ComboBox2.Items.Add("Inequigranular")
        ComboBox2.Items.Add("Porphyritic")
        ComboBox2.Items.Add("Fragmental")
        ComboBox2.Items.Add("Recrystallized")
        ComboBox2.Items.Add("Biogenic")
        ComboBox2.Items.Add("Organic")
        ComboBox2.Items.Add("Clastic")
        ComboBox2.Items.Add("Chemical")
        ComboBox3.Items.Add("Massive")
        ComboBox3.Items.Add("Foliated")
        ComboBox3.Items.Add("Bedded, laminated")
        ComboBox3.Items.Add("Schistose")
        ComboBox3.Items.Add("Banded")
        ComboBox3.Items.Add("Flow")
        ComboBox4.Items.Add("Actinolite")
        ComboBox4.Items.Add("Augite")
        ComboBox4.Items.Add("Biotite")
        ComboBox4.Items.Add("Calcite")
        ComboBox4.Items.Add("Clay")
        ComboBox4.Items.Add("Chlorite")
        ComboBox4.Items.Add("Clinopyroxene")
        ComboBox4.Items.Add("Cordierite")
        ComboBox4.Items.Add("Dolomite")
        ComboBox4.Items.Add("Enstatite")
        ComboBox4.Items.Add("Foids")
        ComboBox4.Items.Add("Garnet")
        ComboBox4.Items.Add("Hornblende")
        ComboBox4.Items.Add("Hypersthene")
        ComboBox4.Items.Add("K feldspar")
        ComboBox4.Items.Add("Kyanite")
        ComboBox4.Items.Add("Nepheline")
        ComboBox4.Items.Add("Olivine")
        ComboBox4.Items.Add("Orthopyroxene")
        ComboBox4.Items.Add("Plagioclase")
        ComboBox4.Items.Add("Pyroxene")
        ComboBox4.Items.Add("Quartz")
        ComboBox4.Items.Add("Riebeckite")
        ComboBox4.Items.Add("Rock fragments")
        ComboBox4.Items.Add("Serpentine")
        ComboBox4.Items.Add("Sillimanite")
        ComboBox5.Items.Add("Actinolite")
        ComboBox5.Items.Add("Biotite")
        ComboBox5.Items.Add("Calcite")
        ComboBox5.Items.Add("Clay")
        ComboBox5.Items.Add("Chlorite")
        ComboBox5.Items.Add("Clinopyroxene")
        ComboBox5.Items.Add("Cordierite")
        ComboBox5.Items.Add("Dolomite")
        ComboBox5.Items.Add("Enstatite")
        ComboBox5.Items.Add("Foids")
        ComboBox5.Items.Add("Garnet")
        ComboBox5.Items.Add("Hornblende")
        ComboBox5.Items.Add("Hypersthene")
        ComboBox5.Items.Add("K feldspar")
        ComboBox5.Items.Add("Kyanite")
        ComboBox5.Items.Add("Nepheline")
        ComboBox5.Items.Add("Olivine")
        ComboBox5.Items.Add("Orthopyroxene")
        ComboBox5.Items.Add("Plagioclase")
        ComboBox5.Items.Add("Pyroxene")
        ComboBox5.Items.Add("Quartz")
        ComboBox5.Items.Add("Rock fragments")
        ComboBox5.Items.Add("Serpentine")
        ComboBox5.Items.Add("Sillimanite")
        ComboBox6.Items.Add("Actinolite")
        ComboBox6.Items.Add("Biotite")
        ComboBox6.Items.Add("Calcite")
        ComboBox6.Items.Add("Clay")
        ComboBox6.Items.Add("Chlorite")
        ComboBox6.Items.Add("Clinopyroxene")
        ComboBox6.Items.Add("Cordierite")
        ComboBox6.Items.Add("Dolomite")
        ComboBox6.Items.Add("Enstatite")
        ComboBox6.Items.Add("Foids")
        ComboBox6.Items.Add("Garnet")
        ComboBox6.Items.Add("Hornblende")
        ComboBox6.Items.Add("Hypersthene")
        ComboBox6.Items.Add("K feldspar")
        ComboBox6.Items.Add("Kyanite")
        ComboBox6.Items.Add("Nepheline")
        ComboBox6.Items.Add("Olivine")
        ComboBox6.Items.Add("Orthopyroxene")
        ComboBox6.Items.Add("Plagioclase")
        ComboBox6.Items.Add("Pyroxene")
        ComboBox6.Items.Add("Quartz")
        ComboBox6.Items.Add("Riebeckite")
        ComboBox6.Items.Add("Rock fragments")
        ComboBox6.Items.Add("Serpentine")
        ComboBox6.Items.Add("Sillimanite")
        ComboBox7.Items.Add("Plutonic")
        ComboBox7.Items.Add("Volcanic")
        ComboBox7.Items.Add("Hypabyssal")
        ComboBox7.Items.Add("Regional metamorphic")
        ComboBox7.Items.Add("Contact metamorphic")
        ComboBox7.Items.Add("Fault/Shear zone")
        ComboBox7.Items.Add("Basin")
    End Sub

    ''' <summary>
    ''' Clears only the on-screen inputs. The shared Search fields keep the last search's patterns
    ''' until the next search overwrites them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Text = ""
        ComboBox1.Text = ""
        TextBox4.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        TextBox9.Text = ""
        TextBox2.Text = ""
    End Sub

    ''' <summary>
    ''' Hides the form rather than closing it, so the instance keeps its entries and lists and can
    ''' be shown again without another Load.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
