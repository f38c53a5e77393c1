Partial Module clsFunctions
    ''' <summary>
    ''' Records whether the text of one command box is a known choice. Neither parameter has a
    ''' declared type, so both are Object and every comparison below is resolved at run time. cbID
    ''' names the box as "form.control", e.g. "frmMain.cbCommands2". Each call overwrites that box's
    ''' flag, so the flag only reflects the latest text passed in.
    ''' </summary>
    Public Sub cbCommand(ByVal enteredcommand, ByVal cbID)
        ' An entry matches only when the whole text equals it. "say hello" does not match "say",
        ' and a leading or trailing space makes any entry fail. Commands that take an argument are
        ' listed with that argument, so "buy_buff Speed" matches but "buy_buff" alone does not.
        ' Doubled quotes inside a literal stand for one quote character: "cl_showfps ""1"""
        ' matches the text cl_showfps "1". The literal text "Custom..." also counts as a known
        ' choice. Or does not short-circuit, so every comparison runs on each call even after a
        ' match. The order of entries never changes the result, and each added entry costs one
        ' more comparison per call.
        If enteredcommand = "+use" Or
            enteredcommand = "noclip" Or
            enteredcommand = "+duck" Or
            enteredcommand = "-duck" Or
            enteredcommand = "+forward" Or
            enteredcommand = "-forward" Or
            enteredcommand = "+jump" Or
            enteredcommand = "-jump" Or
            enteredcommand = "+left" Or
            enteredcommand = "-left" Or
            enteredcommand = "+use" Or
            enteredcommand = "+use" Or
            enteredcommand = "+menu" Or
            enteredcommand = "+movedown" Or
            enteredcommand = "-movedown" Or
            enteredcommand = "+moveleft" Or
            enteredcommand = "-moveleft" Or
            enteredcommand = "+moveup" Or
            enteredcommand = "-moveup" Or
            enteredcommand = "+moveright" Or
            enteredcommand = "-moveright" Or
            enteredcommand = "+reload" Or
            enteredcommand = "-reload" Or
            enteredcommand = "+right" Or
            enteredcommand = "-right" Or
            enteredcommand = "+left" Or
            enteredcommand = "-left" Or
            enteredcommand = "+speed" Or
            enteredcommand = "-speed" Or
            enteredcommand = "+walk" Or
            enteredcommand = "-walk" Or
            enteredcommand = "cl_showfps ""0""" Or
            enteredcommand = "cl_showfps ""1""" Or
            enteredcommand = "cl_showfps ""2""" Or
            enteredcommand = "demoui" Or
            enteredcommand = "demoui2" Or
            enteredcommand = "echo" Or
            enteredcommand = "exec" Or
            enteredcommand = "gm_showspare1" Or
            enteredcommand = "gm_showspare2" Or
            enteredcommand = "kill" Or
            enteredcommand = "record" Or
            enteredcommand = "stop" Or
            enteredcommand = "say" Or
            enteredcommand = "say_team" Or
            enteredcommand = "slot1" Or
            enteredcommand = "slot2" Or
            enteredcommand = "slot3" Or
            enteredcommand = "slot4" Or
            enteredcommand = "slot5" Or
            enteredcommand = "slot6" Or
            enteredcommand = "slot7" Or
            enteredcommand = "slot8" Or
            enteredcommand = "slot9" Or
            enteredcommand = "slot10" Or
            enteredcommand = "undo" Or
            enteredcommand = "buy_buff disguise" Or
            enteredcommand = "buy_buff Health" Or
            enteredcommand = "buy_buff Knife" Or
            enteredcommand = "buy_buff Pistol" Or
            enteredcommand = "buy_buff Silent Killer" Or
            enteredcommand = "buy_buff Speed" Or
            enteredcommand = "buy_buff Team Radar" Or
            enteredcommand = "equip_chat_tag 1337" Or
            enteredcommand = "equip_chat_tag Awesome face" Or
            enteredcommand = "use_buff disguise" Or
            enteredcommand = "use_buff Health" Or
            enteredcommand = "use_buff Knife" Or
            enteredcommand = "use_buff Pistol" Or
            enteredcommand = "use_buff Silent Killer" Or
            enteredcommand = "use_buff Speed" Or
            enteredcommand = "use_buff Team Radar" Or
            enteredcommand = "equip_chat_tag Batman" Or
            enteredcommand = "equip_chat_tag Boss" Or
            enteredcommand = "equip_chat_tag Cool" Or
            enteredcommand = "equip_chat_tag default" Or
            enteredcommand = "equip_chat_tag Fab" Or
            enteredcommand = "equip_chat_tag Gay" Or
            enteredcommand = "equip_chat_tag Hot" Or
            enteredcommand = "equip_chat_tag Love" Or
            enteredcommand = "equip_chat_tag Music" Or
            enteredcommand = "equip_chat_tag Ninja" Or
            enteredcommand = "equip_chat_tag Pokeball" Or
            enteredcommand = "equip_chat_tag Rebel" Or
            enteredcommand = "equip_chat_tag Rich" Or
            enteredcommand = "equip_chat_tag Rusher" Or
            enteredcommand = "equip_chat_tag Sexy" Or
            enteredcommand = "equip_chat_tag SWAG" Or
            enteredcommand = "equip_chat_tag Triforce" Or
            enteredcommand = "equip_chat_tag Trollface" Or
            enteredcommand = "equip_chat_tag U MAD tag" Or
            enteredcommand = "equip_chat_tag Weed" Or
            enteredcommand = "equip_chat_tag Win" Or
            enteredcommand = "equip_chat_tag Wub Wub" Or
            enteredcommand = "equip_chat_tag Yolo" Or
            enteredcommand = "equip_hat Astronaut Helmut" Or
            enteredcommand = "equip_hat Baby Face Replacement" Or
            enteredcommand = "equip_hat Belicopter Bomb" Or
            enteredcommand = "equip_hat Blue Barrel" Or
            enteredcommand = "equip_hat Box Head" Or
            enteredcommand = "equip_hat Bucket Head" Or
            enteredcommand = "equip_hat Bucket Head" Or
            enteredcommand = "equip_hat Cake hat" Or
            enteredcommand = "equip_hat Cash register" Or
            enteredcommand = "equip_hat Combine Moniter" Or
            enteredcommand = "equip_hat Cone Head" Or
            enteredcommand = "equip_hat Creeper Hat" Or
            enteredcommand = "equip_hat Deadmau5 hat" Or
            enteredcommand = "equip_hat Deal With It" Or
            enteredcommand = "equip_hat Explosive Barrel" Or
            enteredcommand = "equip_hat Guy Fawkes Mask" Or
            enteredcommand = "equip_hat Headcrab" Or
            enteredcommand = "equip_hat KFC Bucket" Or
            enteredcommand = "equip_hat Lamp shade" Or
            enteredcommand = "equip_hat Penis statue" Or
            enteredcommand = "equip_hat Pokeball Hat" Or
            enteredcommand = "equip_hat Pot Head" Or
            enteredcommand = "equip_hat Russian Hat" Or
            enteredcommand = "equip_hat Pirate Hat" Or
            enteredcommand = "equip_hat Planet globe" Or
            enteredcommand = "equip_hat Santa Hat" Or
            enteredcommand = "equip_hat Shoe Hat" Or
            enteredcommand = "equip_hat Skull Head" Or
            enteredcommand = "equip_hat Snowman Head" Or
            enteredcommand = "equip_hat Stove" Or
            enteredcommand = "equip_hat Television Head" Or
            enteredcommand = "equip_hat Top hatte" Or
            enteredcommand = "equip_hat Vaultboy Head" Or
            enteredcommand = "equip_hat Viking Hat" Or
            enteredcommand = "equip_hat Washing machine" Or
            enteredcommand = "equip_hat Watermelon Head" Or
            enteredcommand = "equip_hat Wizard hatte" Or
            enteredcommand = "equip_model Altair" Or
            enteredcommand = "equip_model Alyx" Or
            enteredcommand = "equip_model Power Armor Outcast" Or
            enteredcommand = "equip_model Batman" Or
            enteredcommand = "equip_model Billy" Or
            enteredcommand = "equip_model Doctor breen" Or
            enteredcommand = "equip_model Doctor Kleiner" Or
            enteredcommand = "equip_model Eli" Or
            enteredcommand = "equip_model Father grigori" Or
            enteredcommand = "equip_model Female Citizen 1" Or
            enteredcommand = "equip_model Female Citizen 2" Or
            enteredcommand = "equip_model Female Citizen 3" Or
            enteredcommand = "equip_model Female Citizen 4" Or
            enteredcommand = "equip_model Female Citizen 5" Or
            enteredcommand = "equip_model Female Citizen 6" Or
            enteredcommand = "equip_model Female Rebel 1" Or
            enteredcommand = "equip_model Female Rebel 2" Or
            enteredcommand = "equip_model Female Rebel 3" Or
            enteredcommand = "equip_model GMan" Or
            enteredcommand = "equip_model Hitler" Or
            enteredcommand = "equip_model HLFLF Armor" Or
            enteredcommand = "equip_model Jack Sparrow" Or
            enteredcommand = "equip_model Jason Brody" Or
            enteredcommand = "equip_model Lara Croft" Or
            enteredcommand = "equip_model Liberty Prime" Or
            enteredcommand = "equip_model Male Citizen 1" Or
            enteredcommand = "equip_model Male Citizen 2" Or
            enteredcommand = "equip_model Male Citizen 4" Or
            enteredcommand = "equip_model Male Citizen 5" Or
            enteredcommand = "equip_model Male Citizen 6" Or
            enteredcommand = "equip_model Male Rebel 1" Or
            enteredcommand = "equip_model Male Rebel 2" Or
            enteredcommand = "equip_model Male Rebel 3" Or
            enteredcommand = "equip_model Mossman" Or
            enteredcommand = "equip_model Osama Ben Laden" Or
            enteredcommand = "equip_model Renamon" Or
            enteredcommand = "equip_model Robocop" Or
            enteredcommand = "equip_model Rorschach" Or
            enteredcommand = "equip_model Skeleton Soldier" Or
            enteredcommand = "equip_model T51B" Or
            enteredcommand = "equip_model Tesla Power Armor" Or
            enteredcommand = "equip_model Vaas" Or
            enteredcommand = "equip_model Venom" Or
            enteredcommand = "equip_model Zombie" Or
            enteredcommand = "equip_trail 8bit One Up Shroom Trail" Or
            enteredcommand = "equip_trail Australia" Or
            enteredcommand = "equip_trail Awesome" Or
            enteredcommand = "equip_trail Black Beam" Or
            enteredcommand = "equip_trail Blue Beam" Or
            enteredcommand = "equip_trail Canada" Or
            enteredcommand = "equip_trail Dark Blue Beam" Or
            enteredcommand = "equip_trail Default" Or
            enteredcommand = "equip_trail Dollar" Or
            enteredcommand = "equip_trail Electric" Or
            enteredcommand = "equip_trail Evil Face" Or
            enteredcommand = "equip_trail Footprints" Or
            enteredcommand = "equip_trail GABEN" Or
            enteredcommand = "equip_trail Germany" Or
            enteredcommand = "equip_trail Green Beam" Or
            enteredcommand = "equip_trail Happy face" Or
            enteredcommand = "equip_trail Hearts" Or
            enteredcommand = "equip_trail Italy" Or
            enteredcommand = "equip_trail Lifepunch Logo" Or
            enteredcommand = "equip_trail LOLOLO" Or
            enteredcommand = "equip_trail Mario Hat Trail" Or
            enteredcommand = "equip_trail Minecraft Dirt" Or
            enteredcommand = "equip_trail Minecraft Brick" Or
            enteredcommand = "equip_trail Minecraft Cobblestone" Or
            enteredcommand = "equip_trail Minecraft Diamond" Or
            enteredcommand = "equip_trail Minecraft Gold" Or
            enteredcommand = "equip_trail Minecraft Grass" Or
            enteredcommand = "equip_trail Minecraft TNT" Or
            enteredcommand = "equip_trail Minecraft Track" Or
            enteredcommand = "equip_trail Minecraft Wood" Or
            enteredcommand = "equip_trail Ninja" Or
            enteredcommand = "equip_trail One Up Trail" Or
            enteredcommand = "equip_trail Orange Beam" Or
            enteredcommand = "equip_trail Pedobear" Or
            enteredcommand = "equip_trail period-colored" Or
            enteredcommand = "equip_trail Pikachu Trail" Or
            enteredcommand = "equip_trail Pink Trail" Or
            enteredcommand = "equip_trail Plasma" Or
            enteredcommand = "equip_trail Pokeball Trail" Or
            enteredcommand = "equip_trail Poland" Or
            enteredcommand = "equip_trail Purple Beam" Or
            enteredcommand = "equip_trail Rainbow" Or
            enteredcommand = "equip_trail Scotland" Or
            enteredcommand = "equip_trail Smoke" Or
            enteredcommand = "equip_trail Speed" Or
            enteredcommand = "equip_trail Trollfaec" Or
            enteredcommand = "equip_trail Turd" Or
            enteredcommand = "equip_trail UK" Or
            enteredcommand = "equip_trail USA" Or
            enteredcommand = "equip_trail Weed" Or
            enteredcommand = "equip_trail White Beam" Or
            enteredcommand = "equip_trail Yellow Beam" Or
            enteredcommand = "equip_trail Ying Yang" Or
            enteredcommand = "use gg_aug" Or
            enteredcommand = "use gg_awp" Or
            enteredcommand = "use gg_deagle" Or
            enteredcommand = "use gg_elite" Or
            enteredcommand = "use gg_fiveseven" Or
            enteredcommand = "use gg_galil" Or
            enteredcommand = "use gg_glock" Or
            enteredcommand = "use gg_knife" Or
            enteredcommand = "use gg_m249" Or
            enteredcommand = "use gg_m3" Or
            enteredcommand = "use gg_m4a1" Or
            enteredcommand = "use gg_mac10" Or
            enteredcommand = "use gg_mp5" Or
            enteredcommand = "use gg_p228" Or
            enteredcommand = "use gg_p90" Or
            enteredcommand = "use gg_scout" Or
            enteredcommand = "use gg_sg552" Or
            enteredcommand = "use gg_tmp" Or
            enteredcommand = "use gg_ump45" Or
            enteredcommand = "use gg_xm1014" Or
            enteredcommand = "use gg_ak47" Or
            enteredcommand = "use jb_aug" Or
            enteredcommand = "use jb_awp" Or
            enteredcommand = "use jb_deagle" Or
            enteredcommand = "use jb_dodgeballcannon" Or
            enteredcommand = "use jb_fiveseven" Or
            enteredcommand = "use jb_galil" Or
            enteredcommand = "use jb_glock" Or
            enteredcommand = "use jb_hands" Or
            enteredcommand = "use jb_knife" Or
            enteredcommand = "use jb_m249" Or
            enteredcommand = "use jb_m3" Or
            enteredcommand = "use jb_m4a1" Or
            enteredcommand = "use jb_mac10" Or
            enteredcommand = "use jb_medkit" Or
            enteredcommand = "use jb_p228" Or
            enteredcommand = "use jb_p90" Or
            enteredcommand = "use jb_scout" Or
            enteredcommand = "use jb_sg552" Or
            enteredcommand = "" Or
            enteredcommand = "" Or
            enteredcommand = "use jb_stunbaton" Or
            enteredcommand = "use jb_tmp" Or
            enteredcommand = "use jb_tranquilizer" Or
            enteredcommand = "use jb_usp" Or
            enteredcommand = "use jb_weaponfrisker" Or
            enteredcommand = "use lp_weapon_baseballbat" Or
            enteredcommand = "use lp_weapon_chainsaw" Or
            enteredcommand = "use lp_weapon_crowbar" Or
            enteredcommand = "use lp_weapon_diamondsword" Or
            enteredcommand = "use lp_weapon_fryingpan" Or
            enteredcommand = "use lp_weapon_katana" Or
            enteredcommand = "use lp_weapon_pickaxe" Or
            enteredcommand = "use lp_weapon_scythe" Or
            enteredcommand = "connect" Or
            enteredcommand = "password" Or
            enteredcommand = "Custom..." Then

            ' Only the flag of the box named by cbID is set. The other boxes keep whatever their
            ' last call gave them. For example, cbCommand("+jump", "frmMain.cbCommands4") sets
            ' frmMainCommand04 to True and leaves frmMainCommand01 to 03, 05 and 06 untouched.
            Select Case cbID
                ' Each frmMain id maps to the flag with the same number: cbCommands1 to
                ' frmMainCommand01, through cbCommands6 to frmMainCommand06. A new box needs a
                ' case here and a matching case in the Else branch.
                Case "frmMain.cbCommands1"
                    ' The only place frmMainCommand01 becomes True is this assignment, and it runs
                    ' only after the whole-text test passed. So cbCommand("noclip",
                    ' "frmMain.cbCommands1") leaves it True until a later call for the same id
                    ' brings text that is not in the list.
                    frmMainCommand01 = True
                ' Case labels are compared with cbID as whole strings, so the id must be spelled
                ' exactly. Under Option Compare Binary, "frmmain.cbCommands2" or an id with a
                ' trailing space falls through every case and leaves frmMainCommand02 as it was.
                Case "frmMain.cbCommands2"
                    ' frmMainCommand02 is written only here and in its twin case in the Else
                    ' branch, so a call naming cbCommands2 never touches any other flag.
                    frmMainCommand02 = True
                ' Select Case runs only the first label equal to cbID and then leaves. The ten
                ' labels here are all different, so their order never decides which flag is set.
                Case "frmMain.cbCommands3"
                    ' Assigning True to a flag that is already True changes nothing. Repeating
                    ' cbCommand with the same known text for cbCommands3 gives the same state as a
                    ' single call.
                    frmMainCommand03 = True
                ' The digit after cbCommands maps to the same number padded to two digits, so
                ' "frmMain.cbCommands4" leads to frmMainCommand04. The Else branch keeps the same
                ' pairing, so True and False always land on the same variable for a given id.
                Case "frmMain.cbCommands4"
                    ' Worked case: cbCommand("slot10", "frmMain.cbCommands4") matches the slot10
                    ' entry and reaches this line, giving True. "slot11" has no entry, so the same
                    ' id instead reaches the Else case and gives False.
                    frmMainCommand04 = True
                ' The Boolean result of the big If is not kept anywhere. This assignment is the
                ' only record of the match, and the text itself is never stored.
                Case "frmMain.cbCommands5"
                    ' Any listed entry works the same way here. For example, "buy_buff Speed" and
                    ' "use_buff Speed" are both in the list, so either one, passed with
                    ' "frmMain.cbCommands5", sets frmMainCommand05 to True.
                    frmMainCommand05 = True
                ' This is the last frmMain label. A cbCommands6 id reaches it without any other
                ' case body running first, so no other flag is written on the way.
                Case "frmMain.cbCommands6"
                    ' Once set, frmMainCommand06 stays True whatever else happens, because only a
                    ' later call to cbCommand with the same id and unlisted text clears it.
                    frmMainCommand06 = True
                ' frmCBS ids are accepted but set no flag. An id listed in neither branch also
                ' changes nothing, so a misspelled id leaves the box's previous flag value in
                ' place without any error.
                Case "frmCBS.cbCommands1"
                ' An empty case: when cbID names this frmCBS box, Select Case leaves without
                ' running any statement. All the comparisons in the If above have still run by
                ' then.
                Case "frmCBS.cbCommands2"
                ' frmCBS.cbCommands2 is one of the pickers that frmCBS_Models fills with 236
                ' entries. Whichever branch a call for this id takes, no flag is written.
                Case "frmCBS.cbCommands3"
                ' The same holds for frmCBS.cbCommands4 as for the other three frmCBS labels: the
                ' call returns with all six frmMain flags exactly as they were before it.
                Case "frmCBS.cbCommands4"
            End Select
        Else
            ' The flag goes back to False so a box that earlier held a known choice stops counting
            ' once its text changes. For example, following "+jump" with "+jmp" for
            ' "frmMain.cbCommands4" turns frmMainCommand04 from True to False. This branch must
            ' list the same ids as the one above; otherwise a flag could become True and never
            ' return to False.
            Select Case cbID
                ' Any text not in the list arrives here. That includes near misses such as
                ' "equip_hat" with no name after it, or, under Option Compare Binary, "+Jump" with
                ' a capital J. For cbCommands1 this forces frmMainCommand01 to False.
                Case "frmMain.cbCommands1"
                    ' Writing False even when the flag is already False makes the result for a
                    ' frmMain id depend only on this call's two arguments, never on earlier calls.
                    frmMainCommand01 = False
                ' Worked case: "+jump" then "cl_showfps 1" for frmMain.cbCommands2 gives True,
                ' then False. Only the quoted form cl_showfps "1" is listed, so the bare 1 does
                ' not match.
                Case "frmMain.cbCommands2"
                    frmMainCommand02 = False
                ' Worked case for cbCommands3: "use gg_ak47" is listed and sets True in the first
                ' branch. "use gg_ak" is not, so it reaches this case and sets False.
                Case "frmMain.cbCommands3"
                    frmMainCommand03 = False
                ' This id is the one the existing example uses ("+jump" then "+jmp"). Its label
                ' here must stay paired with frmMainCommand04, just as the True branch pairs it,
                ' or that example would clear the wrong flag.
                Case "frmMain.cbCommands4"
                    frmMainCommand04 = False
                ' Worked case for cbCommands5: "Custom..." with its three dots is listed and gives
                ' True. "Custom" alone, or "Custom.." with two dots, is not, so either comes here
                ' and gives False.
                Case "frmMain.cbCommands5"
                    frmMainCommand05 = False
                ' The last frmMain label in this branch. With it, each of the six frmMain ids has
                ' exactly one True assignment above and one False assignment here.
                Case "frmMain.cbCommands6"
                    frmMainCommand06 = False
                ' As in the matching branch, frmCBS ids leave every flag unchanged here too.
                Case "frmCBS.cbCommands1"
                ' Like its counterpart in the True branch, this label has no body. Unlisted text
                ' for frmCBS.cbCommands1 therefore changes no flag and raises no error.
                Case "frmCBS.cbCommands2"
                ' frmCBS.cbCommands2 is handled the same way whether its text matched or not. For
                ' frmCBS ids the long comparison affects nothing, because neither branch does any
                ' work for them.
                Case "frmCBS.cbCommands3"
                ' This closes the Else Select. Both Selects name the same ten ids, and only the
                ' six frmMain ones write a flag. An id added to only one Select would leave a flag
                ' that can be set but never cleared, or cleared but never set.
                Case "frmCBS.cbCommands4"
            End Select
        End If
    End Sub

End Module
