''' <summary>
''' Turns the weapon, grenade, equipment and armor picks on the form into one game console bind
''' line, a price total and an optional chat message. Both click handlers map each combo box or
''' check box to a buy token and a price, then join them in a fixed order: cmdgenerate_Click only
''' fills the preview boxes, while cmdgeneratewrite_Click also appends the line to autoexec.cfg
''' under the cstrikefolder setting. The write path relies on ReadTextFile to fetch the current file
''' first, then rewrites the whole file with the old text plus the new line. The
''' SelectedIndexChanged handlers share the txthelp box, showing which team a picked weapon is for,
''' and ReadTextFile also writes into that box when reading fails. Each bind line is wrapped in the
''' vbquote setting.
''' </summary>
Public Class BuyScripter

    ''' <summary>
    ''' Returns the whole text of the file by reading to the end through a read-only stream. When
    ''' opening or reading throws, nothing is assigned to the return value, so the function returns
    ''' Nothing and only posts a notice in txthelp.
    ''' </summary>
    Private Function ReadTextFile(ByVal sFileName As String) As String

        Try
            Dim sTextLine As String

            ' FileShare.Read lets other readers open the file at the same time, but no writer can
            ' while it is open. Both streams are closed before the caller rewrites the same path.
            Dim oRead As New System.IO.FileStream(sFileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            Dim oText As New System.IO.StreamReader(oRead)
            sTextLine = oText.ReadToEnd()
            oText.Close()
            oRead.Close()

            ' Assigning to the function name sets the value that the function returns once the Try
            ' block ends.
            ReadTextFile = sTextLine

        Catch
            ' The caller joins the result with vbCrLf, and VB string concatenation treats Nothing
            ' as an empty string. So after a failed read the rewritten autoexec.cfg holds a blank
            ' line followed by the new bind, which is what this message tells the user.
            txthelp.Text = "Unable to read autoexec.cfg, a new autoexec.cfg was made and the script was copied to the new autoexec.cfg!"
        End Try

    End Function

    ''' <summary>
    ''' Builds the bind line, the price text and the chat summary for preview only, and writes no
    ''' file. The mapping tables below are repeated in cmdgeneratewrite_Click, so a price or
    ''' buy-token change has to be made in both handlers.
    ''' </summary>
    Private Sub cmdgenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgenerate.Click

        ' Each If is tested on its own rather than as an ElseIf chain, and at most one can match.
        ' If no listed item is selected, pw stays Nothing and adds nothing to the bind text.
        Dim pw As String
        If cbopw1.SelectedItem = "- None -" Then
            pw = ""
        End If
        If cbopw1.SelectedItem = "Glock" Then
            pw = "buy glock; "
        End If
        If cbopw1.SelectedItem = "USP" Then
            pw = "buy usp; "
        End If
        If cbopw1.SelectedItem = "P228" Then
            pw = "buy p228; "
        End If
        If cbopw1.SelectedItem = "Desert Eagle" Then
            pw = "buy deagle; "
        End If
        If cbopw1.SelectedItem = "Dual Elites" Then
            pw = "buy elite; "
        End If
        If cbopw1.SelectedItem = "Five-Seven" Then
            pw = "buy fiveseven; "
        End If

        ' Pistol price in game dollars. An unmatched selection leaves the Integer at its default
        ' of 0. For example, "Desert Eagle" gives 650.
        Dim pwprice As Integer
        If cbopw1.SelectedItem = "- None -" Then
            pwprice = 0
        End If
        If cbopw1.SelectedItem = "Glock" Then
            pwprice = 400
        End If
        If cbopw1.SelectedItem = "USP" Then
            pwprice = 500
        End If
        If cbopw1.SelectedItem = "P228" Then
            pwprice = 600
        End If
        If cbopw1.SelectedItem = "Desert Eagle" Then
            pwprice = 650
        End If
        If cbopw1.SelectedItem = "Dual Elites" Then
            pwprice = 800
        End If
        If cbopw1.SelectedItem = "Five-Seven" Then
            pwprice = 750
        End If

        ' The second pistol slot offers only "Dual Elites" and "Five-Seven". Its token is placed
        ' right after the first pistol's in the bind, so with both chosen the game receives two
        ' pistol buys in that order.
        Dim secw As String
        If cbopw2.SelectedItem = "- None -" Then
            secw = ""
        End If
        If cbopw2.SelectedItem = "Dual Elites" Then
            secw = "buy elite; "
        End If
        If cbopw2.SelectedItem = "Five-Seven" Then
            secw = "buy fiveseven; "
        End If
        Dim secwprice As Integer
        If cbopw2.SelectedItem = "- None -" Then
            secwprice = 0
        End If
        If cbopw2.SelectedItem = "Dual Elites" Then
            secwprice = 800
        End If
        If cbopw2.SelectedItem = "Five-Seven" Then
            secwprice = 750
        End If

        ' The displayed names do not always equal the buy tokens. For example, "MP5" becomes
        ' mp5navy, "G3" becomes g3sg1 and "Sig552" becomes sg552, so a new list item needs its
        ' token entered here by hand.
        Dim PW1 As String
        If cbosw1.SelectedItem = "- None -" Then
            PW1 = ""
        End If
        If cbosw1.SelectedItem = "M3" Then
            PW1 = "buy m3; "
        End If
        If cbosw1.SelectedItem = "XM1014" Then
            PW1 = "buy xm1014; "
        End If
        If cbosw1.SelectedItem = "MAC-10" Then
            PW1 = "buy mac10; "
        End If
        If cbosw1.SelectedItem = "TMP" Then
            PW1 = "buy tmp; "
        End If
        If cbosw1.SelectedItem = "MP5" Then
            PW1 = "buy mp5navy; "
        End If
        If cbosw1.SelectedItem = "UMP45" Then
            PW1 = "buy ump45; "
        End If
        If cbosw1.SelectedItem = "P90" Then
            PW1 = "buy p90; "
        End If
        If cbosw1.SelectedItem = "Galil" Then
            PW1 = "buy galil; "
        End If
        If cbosw1.SelectedItem = "FAMAS" Then
            PW1 = "buy famas; "
        End If
        If cbosw1.SelectedItem = "AK47" Then
            PW1 = "buy ak47; "
        End If
        If cbosw1.SelectedItem = "M4A1" Then
            PW1 = "buy m4a1; "
        End If
        If cbosw1.SelectedItem = "Sig552" Then
            PW1 = "buy sg552; "
        End If
        If cbosw1.SelectedItem = "Aug" Then
            PW1 = "buy aug; "
        End If
        If cbosw1.SelectedItem = "G3" Then
            PW1 = "buy g3sg1; "
        End If
        If cbosw1.SelectedItem = "Sig550" Then
            PW1 = "buy sg550; "
        End If
        If cbosw1.SelectedItem = "Scout" Then
            PW1 = "buy scout; "
        End If
        If cbosw1.SelectedItem = "AWP" Then
            PW1 = "buy awp; "
        End If
        If cbosw1.SelectedItem = "M249" Then
            PW1 = "buy m249; "
        End If

        ' Primary weapon price. For example, "AK47" gives 2500 and "M249" gives 5750. Any item not
        ' listed leaves 0, so it is bought without being counted in the total.
        Dim PW1price As Integer
        If cbosw1.SelectedItem = "- None -" Then
            PW1price = 0
        End If
        If cbosw1.SelectedItem = "M3" Then
            PW1price = 1700
        End If
        If cbosw1.SelectedItem = "XM1014" Then
            PW1price = 3000
        End If
        If cbosw1.SelectedItem = "MAC-10" Then
            PW1price = 1400
        End If
        If cbosw1.SelectedItem = "TMP" Then
            PW1price = 1250
        End If
        If cbosw1.SelectedItem = "MP5" Then
            PW1price = 1500

        End If
        If cbosw1.SelectedItem = "UMP45" Then
            PW1price = 1700
        End If
        If cbosw1.SelectedItem = "P90" Then
            PW1price = 2350
        End If
        If cbosw1.SelectedItem = "Galil" Then
            PW1price = 2000
        End If
        If cbosw1.SelectedItem = "FAMAS" Then
            PW1price = 2250
        End If
        If cbosw1.SelectedItem = "AK47" Then
            PW1price = 2500
        End If
        If cbosw1.SelectedItem = "M4A1" Then
            PW1price = 3100
        End If
        If cbosw1.SelectedItem = "Sig552" Then
            PW1price = 3500
        End If
        If cbosw1.SelectedItem = "Aug" Then
            PW1price = 3500
        End If
        If cbosw1.SelectedItem = "G3" Then
            PW1price = 5000
        End If
        If cbosw1.SelectedItem = "Sig550" Then
            PW1price = 4200
        End If
        If cbosw1.SelectedItem = "Scout" Then
            PW1price = 2750
        End If

        If cbosw1.SelectedItem = "AWP" Then
            PW1price = 4750
        End If
        If cbosw1.SelectedItem = "M249" Then
            PW1price = 5750
        End If

        ' The second primary list is a subset of the first one, with no shotguns, snipers, MP5,
        ' UMP45, P90 or M249. Its token follows PW1 in the bind.
        Dim PW2 As String
        If cbosw2.SelectedItem = "- None -" Then
            PW2 = ""
        End If
        If cbosw2.SelectedItem = "MAC-10" Then
            PW2 = "buy mac10; "
        End If
        If cbosw2.SelectedItem = "TMP" Then
            PW2 = "buy tmp; "
        End If
        If cbosw2.SelectedItem = "Galil" Then
            PW2 = "buy galil; "
        End If
        If cbosw2.SelectedItem = "FAMAS" Then
            PW2 = "buy famas; "
        End If
        If cbosw2.SelectedItem = "AK47" Then
            PW2 = "buy ak47; "
        End If
        If cbosw2.SelectedItem = "M4A1" Then
            PW2 = "buy m4a1; "
        End If
        If cbosw2.SelectedItem = "Sig552" Then
            PW2 = "buy sg552; "
        End If
        If cbosw2.SelectedItem = "Aug" Then
            PW2 = "buy aug; "
        End If
        If cbosw2.SelectedItem = "G3" Then
            PW2 = "buy g3sg1; "
        End If
        If cbosw2.SelectedItem = "Sig550" Then
            PW2 = "buy sg550; "
        End If
        ' Second primary price, using the same amounts as the first primary for the same items.
        Dim PW2price As Integer
        If cbosw2.SelectedItem = "- None -" Then
            PW2price = 0
        End If
        If cbosw2.SelectedItem = "MAC-10" Then
            PW2price = 1400
        End If
        If cbosw2.SelectedItem = "TMP" Then
            PW2price = 1250
        End If
        If cbosw2.SelectedItem = "Galil" Then
            PW2price = 2000
        End If
        If cbosw2.SelectedItem = "FAMAS" Then
            PW2price = 2250
        End If
        If cbosw2.SelectedItem = "AK47" Then
            PW2price = 2500
        End If
        If cbosw2.SelectedItem = "M4A1" Then
            PW2price = 3100
        End If

        If cbosw2.SelectedItem = "Sig552" Then
            PW2price = 3500
        End If
        If cbosw2.SelectedItem = "Aug" Then
            PW2price = 3500
        End If
        If cbosw2.SelectedItem = "G3" Then
            PW2price = 5000
        End If
        If cbosw2.SelectedItem = "Sig550" Then
            PW2price = 4200
        End If


        ' Ammo buys have no price variable. They are flagged in the price text through extra
        ' instead of being added to the total.
        Dim bpa As String
        If Me.ckbpammo.Checked Then
            bpa = "buy primammo; "
        Else
            bpa = ""
        End If


        Dim bsa As String
        If Me.ckbsammo.Checked Then
            bsa = "buy secammo; "
        Else
            bsa = ""
        End If

        ' The two flash check boxes each add one "buy flashbang; " command, so checking both sends
        ' the command twice and costs 200 + 200 = 400.
        Dim bfl1 As String
        If Me.ckbflash1.Checked Then
            bfl1 = "buy flashbang; "
        Else
            bfl1 = ""
        End If
        ' Left unassigned when the box is unchecked, so the Integer default of 0 keeps the total
        ' right.
        Dim bfl1price As Integer
        If Me.ckbflash1.Checked Then
            bfl1price = 200
        End If

        Dim bfl2 As String
        If Me.ckbflash2.Checked Then
            bfl2 = "buy flashbang; "
        Else
            bfl2 = ""
        End If
        Dim bfl2price As Integer
        If Me.ckbflash2.Checked Then
            bfl2price = 200
        End If

        ' The HE and smoke grenades each cost 300 and are only added when their box is checked, in
        ' the same way as the flashes.
        Dim bhe As String
        If Me.ckbhe.Checked Then
            bhe = "buy hegrenade; "
        Else
            bhe = ""
        End If
        Dim bheprice As Integer
        If Me.ckbhe.Checked Then
            bheprice = 300
        End If

        Dim bsm As String
        If Me.ckbsmoke.Checked Then
            bsm = "buy smokegrenade; "
        Else
            bsm = ""
        End If
        Dim bsmprice As Integer
        If Me.ckbsmoke.Checked Then
            bsmprice = 300
        End If

        ' Night vision (1250) and the defuse kit (200) follow the same check-box pattern, with the
        ' Integer price staying 0 when unchecked.
        Dim bnv As String
        If Me.ckbnightvision.Checked Then
            bnv = "buy nvgs; "
        Else
            bnv = ""
        End If
        Dim bnvprice As Integer
        If Me.ckbnightvision.Checked Then
            bnvprice = 1250
        End If

        Dim bdk As String
        If Me.ckbdefuse.Checked Then
            bdk = "buy defuser; "
        Else
            bdk = ""
        End If
        Dim bdkprice As Integer
        If Me.ckbdefuse.Checked Then
            bdkprice = 200
        End If

        ' The armor items "Kalver" and "Kalver & Helmet" map to the vest and vesthelm tokens at
        ' 650 and 1000.
        Dim ba As String
        If cboarmor.SelectedItem = "- None -" Then
            ba = ""
        End If
        If cboarmor.SelectedItem = "Kalver" Then
            ba = "buy vest; "
        End If
        If cboarmor.SelectedItem = "Kalver & Helmet" Then
            ba = "buy vesthelm; "
        End If
        Dim baprice As Integer
        If cboarmor.SelectedItem = "- None -" Then
            baprice = 0
        End If
        If cboarmor.SelectedItem = "Kalver" Then
            baprice = 650
        End If
        If cboarmor.SelectedItem = "Kalver & Helmet" Then
            baprice = 1000
        End If

        ' The note is added whenever either ammo box is checked, because neither ammo buy is
        ' counted in the dollar total.
        Dim extra As String
        If bpa = "" And bsa = "" Then extra = "" Else extra = "And extra money for extra ammunition!"

        Dim twee As String
        Dim vier As String

        ' The separator after the first item of each pair is " / " when a second item is chosen
        ' and " - " when it is not. For example, Glock with Dual Elites reads "Glock / Dual Elites
        ' - ", while Glock alone reads "Glock - ".
        If cbopw2.SelectedItem = "- None -" Then twee = " - " Else twee = " / "
        If cbosw2.SelectedItem = "- None -" Then vier = " - " Else vier = " / "

        ' Chooses the chat text shown in txtsay. With rbniet it is copied from txtsayniet and with
        ' rbzelf from txtgekocht, and the rbauto branch further down overwrites it with a
        ' generated summary.
        If Me.rbniet.Checked Then Me.txtsay.Text = Me.txtsayniet.Text
        If Me.rbzelf.Checked Then Me.txtsay.Text = Me.txtgekocht.Text

        ' When the first pistol is "- None -" its label is dropped, and the second pistol's label
        ' still ends with " - ", so the summary stays well formed.
        Dim pws As String
        If cbopw1.SelectedItem = "- None -" Then
            pws = ""
        Else
            pws = cbopw1.SelectedItem & twee
        End If

        Dim secws As String
        If cbopw2.SelectedItem = "- None -" Then
            secws = ""
        Else
            secws = cbopw2.SelectedItem & " - "
        End If

        Dim psw1 As String
        If cbosw1.SelectedItem = "- None -" Then
            psw1 = ""
        Else
            psw1 = cbosw1.SelectedItem & vier
        End If

        Dim psw2 As String
        If cbosw2.SelectedItem = "- None -" Then
            psw2 = ""
        Else
            psw2 = cbosw2.SelectedItem & " - "
        End If
        ' Unchecked boxes leave these label strings as Nothing, which the & operator below treats
        ' as empty.
        Dim bfl1txt As String
        If Me.ckbflash1.Checked Then
            bfl1txt = "Flash - "
        End If
        Dim bfl2txt As String
        If Me.ckbflash2.Checked Then
            bfl2txt = "Flash - "
        End If
        Dim bhetxt As String
        If Me.ckbhe.Checked Then
            bhetxt = "He - "
        End If
        Dim bsmtxt As String
        If Me.ckbsmoke.Checked Then
            bsmtxt = "Smoke - "
        End If
        Dim bnvtxt As String
        If Me.ckbnightvision.Checked Then
            bnvtxt = "Nightvision - "
        End If
        Dim bdktxt As String
        If Me.ckbdefuse.Checked Then
            bdktxt = "Defusal kit - "
        End If
        ' The armor label is the combo text as shown, so "Kalver & Helmet" appears in the message
        ' as typed in the list.
        Dim batxt As String
        If cboarmor.SelectedItem = "- None -" Then
            batxt = ""
        Else
            batxt = cboarmor.SelectedItem & " - "
        End If

        ' Example: Desert Eagle, AK47, one flash and "Kalver" give "- Desert Eagle - AK47 - Flash
        ' - Kalver - ". Every piece ends with " - ", so the text always ends with that separator.
        If Me.rbauto.Checked Then
            Me.txtsay.Text = "- " & pws & secws & psw1 & psw2 & bfl1txt & bfl2txt & bhetxt & bsmtxt & bnvtxt & bdktxt & batxt
        End If

        ' The buy order is fixed: pistols, primaries, ammo, grenades, night vision, defuser, then
        ' armor. Every token ends with "; ". Example: key F1 with Desert Eagle and AK47 yields
        ' bind, then F1 and "buy deagle; buy ak47; " each wrapped in the vbquote setting.
        txtline.Text = "bind " + My.Settings.vbquote + cbokey.SelectedItem + My.Settings.vbquote + " " + My.Settings.vbquote + pw + secw + PW1 + PW2 + bpa + bsa + bfl1 + bfl2 + bhe + bsm + bnv + bdk + ba + My.Settings.vbquote
        ' The + operator binds tighter than &, so all prices are added as Integers before being
        ' joined to "$". Example: 650 + 2500 + 1000 gives "$4150 " followed by the ammo note when
        ' it applies.
        txtprice.Text = "$" & pwprice + secwprice + PW1price + PW2price + bfl1price + bfl2price + bheprice + bsmprice + bnvprice + bdkprice + baprice & " " & extra

    End Sub

    ''' <summary>
    ''' Repeats the same mapping as cmdgenerate_Click, fills the same preview boxes, then adds the
    ''' chat command to the bind and saves it to autoexec.cfg. Picks that have no list match leave
    ''' their strings empty and their prices 0.
    ''' </summary>
    Private Sub cmdgeneratewrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgeneratewrite.Click

        ' All locals are declared up front. The price Integers start at 0 and the strings at
        ' Nothing, so an unchecked box or unmatched item adds nothing to the output.
        Dim pw As String
        Dim pwprice As Integer
        Dim secw As String
        Dim secwprice As Integer
        Dim PW1 As String
        Dim PW1price As Integer
        Dim PW2 As String
        Dim PW2price As Integer
        Dim bpa As String
        Dim bsa As String
        Dim bfl1 As String
        Dim bfl1price As Integer
        Dim bfl2 As String
        Dim bfl2price As Integer
        Dim bhe As String
        Dim bheprice As Integer
        Dim bsm As String
        Dim bsmprice As Integer
        Dim bnv As String
        Dim bnvprice As Integer
        Dim bdk As String
        Dim bdkprice As Integer
        Dim ba As String
        Dim baprice As Integer

        ' This block and the ones that follow must match the tables in cmdgenerate_Click item by
        ' item. Otherwise the preview and the saved file will differ for the same selection.
        If cbopw1.SelectedItem = "- None -" Then
            pw = ""
        End If
        If cbopw1.SelectedItem = "Glock" Then
            pw = "buy glock; "
        End If
        If cbopw1.SelectedItem = "USP" Then
            pw = "buy usp; "
        End If
        If cbopw1.SelectedItem = "P228" Then
            pw = "buy p228; "
        End If
        If cbopw1.SelectedItem = "Desert Eagle" Then
            pw = "buy deagle; "
        End If
        If cbopw1.SelectedItem = "Dual Elites" Then
            pw = "buy elite; "
        End If
        If cbopw1.SelectedItem = "Five-Seven" Then
            pw = "buy fiveseven; "
        End If
        If cbopw1.SelectedItem = "- None -" Then
            pwprice = 0
        End If
        If cbopw1.SelectedItem = "Glock" Then
            pwprice = 400
        End If
        If cbopw1.SelectedItem = "USP" Then
            pwprice = 500
        End If
        If cbopw1.SelectedItem = "P228" Then
            pwprice = 600
        End If
        If cbopw1.SelectedItem = "Desert Eagle" Then
            pwprice = 650
        End If
        If cbopw1.SelectedItem = "Dual Elites" Then
            pwprice = 800
        End If
        If cbopw1.SelectedItem = "Five-Seven" Then
            pwprice = 750
        End If

        If cbopw2.SelectedItem = "- None -" Then
            secw = ""
        End If
        If cbopw2.SelectedItem = "Dual Elites" Then
            secw = "buy elite; "
        End If
        If cbopw2.SelectedItem = "Five-Seven" Then
            secw = "buy fiveseven; "
        End If
        If cbopw2.SelectedItem = "- None -" Then
            secwprice = 0
        End If
        If cbopw2.SelectedItem = "Dual Elites" Then
            secwprice = 800
        End If
        If cbopw2.SelectedItem = "Five-Seven" Then
            secwprice = 750
        End If

        If cbosw1.SelectedItem = "- None -" Then
            PW1 = ""

        End If
        If cbosw1.SelectedItem = "M3" Then
            PW1 = "buy m3; "
        End If
        If cbosw1.SelectedItem = "XM1014" Then
            PW1 = "buy xm1014; "
        End If
        If cbosw1.SelectedItem = "MAC-10" Then
            PW1 = "buy mac10; "
        End If
        If cbosw1.SelectedItem = "TMP" Then
            PW1 = "buy tmp; "
        End If
        If cbosw1.SelectedItem = "MP5" Then
            PW1 = "buy mp5navy; "
        End If
        If cbosw1.SelectedItem = "UMP45" Then
            PW1 = "buy ump45; "
        End If
        If cbosw1.SelectedItem = "P90" Then
            PW1 = "buy p90; "
        End If
        If cbosw1.SelectedItem = "Galil" Then
            PW1 = "buy galil; "
        End If
        If cbosw1.SelectedItem = "FAMAS" Then
            PW1 = "buy famas; "
        End If
        If cbosw1.SelectedItem = "AK47" Then
            PW1 = "buy ak47; "
        End If
        If cbosw1.SelectedItem = "M4A1" Then
            PW1 = "buy m4a1; "
        End If
        If cbosw1.SelectedItem = "Sig552" Then
            PW1 = "buy sg552; "
        End If
        If cbosw1.SelectedItem = "Aug" Then
            PW1 = "buy aug; "
        End If
        If cbosw1.SelectedItem = "G3" Then
            PW1 = "buy g3sg1; "
        End If
        If cbosw1.SelectedItem = "Sig550" Then
            PW1 = "buy sg550; "
        End If
        If cbosw1.SelectedItem = "Scout" Then
            PW1 = "buy scout; "
        End If
        If cbosw1.SelectedItem = "AWP" Then
            PW1 = "buy awp; "
        End If
        If cbosw1.SelectedItem = "M249" Then
            PW1 = "buy m249; "
        End If
        If cbosw1.SelectedItem = "- None -" Then
            PW1price = 0
        End If
        If cbosw1.SelectedItem = "M3" Then
            PW1price = 1700
        End If
        If cbosw1.SelectedItem = "XM1014" Then
            PW1price = 3000
        End If
        If cbosw1.SelectedItem = "MAC-10" Then
            PW1price = 1400
        End If
        If cbosw1.SelectedItem = "TMP" Then
            PW1price = 1250
        End If
        If cbosw1.SelectedItem = "MP5" Then
            PW1price = 1500

        End If
        If cbosw1.SelectedItem = "UMP45" Then
            PW1price = 1700
        End If
        If cbosw1.SelectedItem = "P90" Then
            PW1price = 2350
        End If
        If cbosw1.SelectedItem = "Galil" Then
            PW1price = 2000
        End If
        If cbosw1.SelectedItem = "FAMAS" Then
            PW1price = 2250
        End If
        If cbosw1.SelectedItem = "AK47" Then
            PW1price = 2500
        End If
        If cbosw1.SelectedItem = "M4A1" Then
            PW1price = 3100
        End If
        If cbosw1.SelectedItem = "Sig552" Then
            PW1price = 3500
        End If
        If cbosw1.SelectedItem = "Aug" Then
            PW1price = 3500
        End If
        If cbosw1.SelectedItem = "G3" Then
            PW1price = 5000
        End If
        If cbosw1.SelectedItem = "Sig550" Then
            PW1price = 4200
        End If
        If cbosw1.SelectedItem = "Scout" Then
            PW1price = 2750
        End If

        If cbosw1.SelectedItem = "AWP" Then
            PW1price = 4750
        End If
        If cbosw1.SelectedItem = "M249" Then
            PW1price = 5750
        End If

        If cbosw2.SelectedItem = "- None -" Then
            PW2 = ""
        End If
        If cbosw2.SelectedItem = "MAC-10" Then
            PW2 = "buy mac10; "
        End If
        If cbosw2.SelectedItem = "TMP" Then
            PW2 = "buy tmp; "
        End If
        If cbosw2.SelectedItem = "Galil" Then
            PW2 = "buy galil; "
        End If
        If cbosw2.SelectedItem = "FAMAS" Then
            PW2 = "buy famas; "
        End If
        If cbosw2.SelectedItem = "AK47" Then
            PW2 = "buy ak47; "
        End If
        If cbosw2.SelectedItem = "M4A1" Then
            PW2 = "buy m4a1; "
        End If
        If cbosw2.SelectedItem = "Sig552" Then
            PW2 = "buy sg552; "
        End If
        If cbosw2.SelectedItem = "Aug" Then
            PW2 = "buy aug; "
        End If
        If cbosw2.SelectedItem = "G3" Then
            PW2 = "buy g3sg1; "
        End If
        If cbosw2.SelectedItem = "Sig550" Then
            PW2 = "buy sg550; "
        End If
        If cbosw2.SelectedItem = "- None -" Then
            PW2price = 0
        End If
        If cbosw2.SelectedItem = "MAC-10" Then
            PW2price = 1400
        End If
        If cbosw2.SelectedItem = "TMP" Then
            PW2price = 1250
        End If
        If cbosw2.SelectedItem = "Galil" Then
            PW2price = 2000
        End If
        If cbosw2.SelectedItem = "FAMAS" Then
            PW2price = 2250
        End If
        If cbosw2.SelectedItem = "AK47" Then
            PW2price = 2500
        End If
        If cbosw2.SelectedItem = "M4A1" Then
            PW2price = 3100
        End If
        If cbosw2.SelectedItem = "Sig552" Then
            PW2price = 3500
        End If
        If cbosw2.SelectedItem = "Aug" Then
            PW2price = 3500
        End If
        If cbosw2.SelectedItem = "G3" Then
            PW2price = 5000
        End If
        If cbosw2.SelectedItem = "Sig550" Then
            PW2price = 4200
        End If
        ' Ammo, grenade, equipment and armor tokens and prices are the same as in the preview
        ' handler, including two separate flashbang buys when both flash boxes are checked.
        If Me.ckbpammo.Checked Then
            bpa = "buy primammo; "
        Else
            bpa = ""
        End If
        If Me.ckbsammo.Checked Then
            bsa = "buy secammo; "
        Else
            bsa = ""
        End If
        If Me.ckbflash1.Checked Then
            bfl1 = "buy flashbang; "
        Else
            bfl1 = ""
        End If
        If Me.ckbflash1.Checked Then
            bfl1price = 200
        End If
        If Me.ckbflash2.Checked Then
            bfl2 = "buy flashbang; "
        Else
            bfl2 = ""
        End If
        If Me.ckbflash2.Checked Then
            bfl2price = 200
        End If
        If Me.ckbhe.Checked Then
            bhe = "buy hegrenade; "
        Else
            bhe = ""
        End If
        If Me.ckbhe.Checked Then
            bheprice = 300
        End If
        If Me.ckbsmoke.Checked Then
            bsm = "buy smokegrenade; "
        Else
            bsm = ""
        End If
        If Me.ckbsmoke.Checked Then
            bsmprice = 300
        End If
        If Me.ckbnightvision.Checked Then
            bnv = "buy nvgs; "
        Else
            bnv = ""
        End If
        If Me.ckbnightvision.Checked Then
            bnvprice = 1250
        End If
        If Me.ckbdefuse.Checked Then
            bdk = "buy defuser; "
        Else
            bdk = ""
        End If
        If Me.ckbdefuse.Checked Then
            bdkprice = 200
        End If
        If cboarmor.SelectedItem = "- None -" Then
            ba = ""
        End If
        If cboarmor.SelectedItem = "Kalver" Then
            ba = "buy vest; "
        End If
        If cboarmor.SelectedItem = "Kalver & Helmet" Then
            ba = "buy vesthelm; "
        End If
        If cboarmor.SelectedItem = "- None -" Then
            baprice = 0
        End If
        If cboarmor.SelectedItem = "Kalver" Then
            baprice = 650
        End If
        If cboarmor.SelectedItem = "Kalver & Helmet" Then
            baprice = 1000
        End If


        ' The same ammo note as in the preview, since ammo is never priced.
        Dim extra As String
        If bpa = "" And bsa = "" Then extra = "" Else extra = "And extra money for extra ammunition!"


        ' The preview line is refreshed here too, but without the chat command. That command is
        ' added only to the text that is written to the file.
        txtline.Text = "bind " + My.Settings.vbquote + cbokey.SelectedItem + My.Settings.vbquote + " " + My.Settings.vbquote + pw + secw + PW1 + PW2 + bpa + bsa + bfl1 + bfl2 + bhe + bsm + bnv + bdk + ba + My.Settings.vbquote
        txtprice.Text = "$" & pwprice + secwprice + PW1price + PW2price + bfl1price + bfl2price + bheprice + bsmprice + bnvprice + bdkprice + baprice & " " & extra

        ' The chat text has to be settled before escript reads txtsay below. The rbauto summary
        ' therefore has to be built before that point as well.
        If Me.rbniet.Checked Then Me.txtsay.Text = Me.txtsayniet.Text
        If Me.rbzelf.Checked Then Me.txtsay.Text = Me.txtgekocht.Text

        Dim twee As String
        Dim vier As String
        If cbopw2.SelectedItem = "- None -" Then twee = " - " Else twee = " / "
        If cbosw2.SelectedItem = "- None -" Then vier = " - " Else vier = " / "


        Dim pws As String
        If cbopw1.SelectedItem = "- None -" Then
            pws = ""
        Else
            pws = cbopw1.SelectedItem & twee
        End If

        Dim secws As String
        If cbopw2.SelectedItem = "- None -" Then
            secws = ""
        Else
            secws = cbopw2.SelectedItem & " - "
        End If

        Dim psw1 As String
        If cbosw1.SelectedItem = "- None -" Then
            psw1 = ""
        Else
            psw1 = cbosw1.SelectedItem & vier
        End If

        Dim psw2 As String
        If cbosw2.SelectedItem = "- None -" Then
            psw2 = ""
        Else
            psw2 = cbosw2.SelectedItem & " - "
        End If
        Dim bfl1txt As String
        If Me.ckbflash1.Checked Then
            bfl1txt = "Flash - "
        End If
        Dim bfl2txt As String
        If Me.ckbflash2.Checked Then
            bfl2txt = "Flash - "
        End If
        Dim bhetxt As String
        If Me.ckbhe.Checked Then
            bhetxt = "He - "
        End If
        Dim bsmtxt As String
        If Me.ckbsmoke.Checked Then
            bsmtxt = "Smoke - "
        End If
        Dim bnvtxt As String
        If Me.ckbnightvision.Checked Then
            bnvtxt = "Nightvision - "
        End If
        Dim bdktxt As String
        If Me.ckbdefuse.Checked Then
            bdktxt = "Defusal kit - "
        End If
        Dim batxt As String
        If cboarmor.SelectedItem = "- None -" Then
            batxt = ""
        Else
            batxt = cboarmor.SelectedItem & " - "
        End If

        If Me.rbauto.Checked Then
            Me.txtsay.Text = "- " + pws & secws & psw1 & psw2 & bfl1txt & bfl2txt & bhetxt & bsmtxt & bnvtxt & bdktxt & batxt
        End If

        ' The say_team prefix is left off only when rbniet is checked. With rbzelf or rbauto the
        ' message is sent to team chat.
        Dim teamchat As String
        If Me.rbniet.Checked Then teamchat = "" Else teamchat = "say_team "
        Dim escript As String

        ' escript is placed right after the last buy token, which already ends in "; ", so the
        ' game runs the chat command as the final step of the bind.
        escript = teamchat & Me.txtsay.Text

        ' Given a start value so that it has one outside the Try. The path is assigned only inside
        ' the Try block.
        Dim sFileName1 As String = ""

        ' The existing file is read first because the StreamWriter below overwrites it. Reading it
        ' keeps earlier contents and other binds. The path joins the cstrikefolder setting with
        ' "/cstrike/cfg/autoexec.cfg".
        Dim sContents1 As String = ReadTextFile(My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg")

        ' The old text, a line break and the new bind are combined, with the chat command inside
        ' the closing quote. Running the handler twice for the same key appends a second bind line
        ' for that key after the first.
        txtconfig.Text = sContents1 + vbCrLf & "bind " + My.Settings.vbquote + cbokey.SelectedItem + My.Settings.vbquote + " " + My.Settings.vbquote + pw + secw + PW1 + PW2 + bpa + bsa + bfl1 + bfl2 + bhe + bsm + bnv + bdk + ba + escript + My.Settings.vbquote

        Dim writer As System.IO.StreamWriter
        Try

            ' The path is built the same way as the read path, so the file that was read is the
            ' file that gets rewritten.
            sFileName1 = My.Settings.cstrikefolder & "/cstrike/cfg/autoexec.cfg"
            ' Append is False, so the file is replaced by txtconfig.Text. That text already starts
            ' with the previous contents, which makes the net effect an append.
            writer = New System.IO.StreamWriter(sFileName1, False)
            writer.Write(txtconfig.Text)
            writer.Close()

            ' Reached only after the write and Close succeed.
            MsgBox("The commands have been written to your autoexec.cfg!", _
             MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Succes!")

        Catch exp As Exception
            ' Any failure to create or write the file shows the exception's own message. The text
            ' in txtconfig is kept, so the user can still copy it.
            MsgBox(exp.Message, _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, _
            "Read Error")

        End Try

    End Sub

    ''' <summary>
    ''' Puts the team restriction of the chosen pistol into txthelp. All seven pistol entries are
    ''' covered, and "- None -" clears the box.
    ''' </summary>
    Private Sub cbopw1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbopw1.SelectedIndexChanged
        If cbopw1.SelectedItem = "Dual Elites" Then
            txthelp.Text = "Only for T"
        End If
        If cbopw1.SelectedItem = "Five-Seven" Then
            txthelp.Text = "Only for CT"
        End If
        If cbopw1.SelectedItem = "Glock" Then
            txthelp.Text = "For both teams"
        End If
        If cbopw1.SelectedItem = "USP" Then
            txthelp.Text = "For both teams"
        End If
        If cbopw1.SelectedItem = "P228" Then
            txthelp.Text = "For both teams"
        End If
        If cbopw1.SelectedItem = "Desert Eagle" Then
            txthelp.Text = "For both teams"
        End If
        If cbopw1.SelectedItem = "- None -" Then
            txthelp.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Covers only the two items the second pistol list offers. The box is cleared on "- None -".
    ''' </summary>
    Private Sub cbopw2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbopw2.SelectedIndexChanged
        If cbopw2.SelectedItem = "Dual Elites" Then
            txthelp.Text = "Only for T"
        End If
        If cbopw2.SelectedItem = "Five-Seven" Then
            txthelp.Text = "Only for CT"
        End If
        If cbopw2.SelectedItem = "- None -" Then
            txthelp.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Maps each first primary weapon to its team note. Items for both teams get "For both teams",
    ''' and "- None -" clears the box. A selection not listed leaves the previous help text in
    ''' place.
    ''' </summary>
    Private Sub cbosw1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbosw1.SelectedIndexChanged
        If cbosw1.SelectedItem = "MAC-10" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw1.SelectedItem = "Galil" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw1.SelectedItem = "AK47" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw1.SelectedItem = "Sig552" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw1.SelectedItem = "G3" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw1.SelectedItem = "TMP" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw1.SelectedItem = "FAMAS" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw1.SelectedItem = "M4A1" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw1.SelectedItem = "Aug" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw1.SelectedItem = "Sig550" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw1.SelectedItem = "M3" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "XM1014" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "UMP45" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "MP5" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "P90" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "Scout" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "AWP" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "M249" Then
            txthelp.Text = "For both teams"
        End If
        If cbosw1.SelectedItem = "- None -" Then
            txthelp.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Covers only the second primary list's items, all of which are restricted to one team. Any
    ''' other value leaves txthelp unchanged, except "- None -", which clears it.
    ''' </summary>
    Private Sub cbosw2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbosw2.SelectedIndexChanged
        If cbosw2.SelectedItem = "MAC-10" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw2.SelectedItem = "Galil" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw2.SelectedItem = "AK47" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw2.SelectedItem = "Sig552" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw2.SelectedItem = "G3" Then
            txthelp.Text = "Only for T"
        End If
        If cbosw2.SelectedItem = "TMP" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw2.SelectedItem = "FAMAS" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw2.SelectedItem = "M4A1" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw2.SelectedItem = "Aug" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw2.SelectedItem = "Sig550" Then
            txthelp.Text = "Only for CT"
        End If
        If cbosw2.SelectedItem = "- None -" Then
            txthelp.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Runs when the form loads and does no setup, so every control starts in whatever state it has
    ''' when the form is shown.
    ''' </summary>
    Private Sub BuyScripter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
