Partial Module clsFunctions

    'this function is used to give most of the commands valid inputs on the respective databoxes
    Public Sub frmCBS_Models()
        '=== Models ===

        frmCBS.cbCommands1.Items.Add("equip_model Altair")             'no Category
        ' This sub only appends: nothing clears the lists first, so a second call puts every entry
        ' in twice. cbCommands1 gets only the 44 equip_model entries, counting the one above. The
        ' other three pickers never get a model command.
        frmCBS.cbCommands1.Items.Add("equip_model Alyx")              'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Power Armor Outcast")            'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Batman")             'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Billy")              'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Doctor breen")        'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Doctor Kleiner")      'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Eli")                'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Father grigori")      'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 1")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 2")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 3")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 4")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 5")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Citizen 6")   'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Rebel 1")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Rebel 2")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Female Rebel 3")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model GMan")               'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Hitler")               'no Category
        frmCBS.cbCommands1.Items.Add("equip_model HLFLF Armor")         'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Jack Sparrow")       'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Jason Brody")       'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Lara Croft")         'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Liberty Prime")        'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Citizen 1")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Citizen 2")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Citizen 4")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Citizen 5")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Citizen 6")     'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Rebel 1")       'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Rebel 2")       'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Male Rebel 3")       'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Mossman")           'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Osama Ben Laden")    'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Renamon")            'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Robocop")            'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Rorschach")          'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Skeleton Soldier")    'no Category
        frmCBS.cbCommands1.Items.Add("equip_model T51B")           'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Tesla Power Armor")        'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Vaas")             'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Venom")              'no Category
        frmCBS.cbCommands1.Items.Add("equip_model Zombie")             'no Category

        '=== Base Commands ===

        frmCBS.cbCommands2.Items.Add("+duck")                          'no Category
        ' Each + entry comes right before its - entry, so the two halves of a held action sit
        ' together in the picker.
        frmCBS.cbCommands2.Items.Add("-duck")                          'no Category
        frmCBS.cbCommands2.Items.Add("+forward")                       'no Category
        frmCBS.cbCommands2.Items.Add("-forward")                       'no Category
        frmCBS.cbCommands2.Items.Add("+jump")                          'no Category
        frmCBS.cbCommands2.Items.Add("-jump")                          'no Category
        frmCBS.cbCommands2.Items.Add("+left")                          'no Category
        frmCBS.cbCommands2.Items.Add("-left")                          'no Category
        frmCBS.cbCommands2.Items.Add("+menu")                          'no Category
        frmCBS.cbCommands2.Items.Add("-menu")                          'no Category
        frmCBS.cbCommands2.Items.Add("+movedown")                      'no Category
        frmCBS.cbCommands2.Items.Add("-movedown")                      'no Category
        frmCBS.cbCommands2.Items.Add("+moveleft")                      'no Category
        frmCBS.cbCommands2.Items.Add("-moveleft")                      'no Category
        frmCBS.cbCommands2.Items.Add("+moveright")                     'no Category
        frmCBS.cbCommands2.Items.Add("-moveright")                     'no Category
        frmCBS.cbCommands2.Items.Add("+moveup")                        'no Category
        frmCBS.cbCommands2.Items.Add("-moveup")                        'no Category
        frmCBS.cbCommands2.Items.Add("+reload")                        'no Category
        frmCBS.cbCommands2.Items.Add("-reload")                        'no Category
        frmCBS.cbCommands2.Items.Add("+right")                         'no Category
        frmCBS.cbCommands2.Items.Add("-right")                         'no Category
        frmCBS.cbCommands2.Items.Add("+speed")                         'no Category
        frmCBS.cbCommands2.Items.Add("-speed")                         'no Category
        frmCBS.cbCommands2.Items.Add("+use")                           'no Category
        frmCBS.cbCommands2.Items.Add("+walk")                          'no Category
        frmCBS.cbCommands2.Items.Add("-walk")                          'no Category


        '=== Switch Buffs ===

        frmCBS.cbCommands2.Items.Add("buy_buff Disguise")              'no Category
        ' buy_buff has seven names and use_buff six. The use_buff for Disguise is added after the
        ' weapon blocks, so it shows at the end of the list and not in this group.
        frmCBS.cbCommands2.Items.Add("buy_buff Health")                'no Category
        frmCBS.cbCommands2.Items.Add("buy_buff Knife")                 'no Category
        frmCBS.cbCommands2.Items.Add("buy_buff Pistol")                'no Category
        frmCBS.cbCommands2.Items.Add("buy_buff Silent Killer")         'no Category
        frmCBS.cbCommands2.Items.Add("buy_buff Speed")                 'no Category
        frmCBS.cbCommands2.Items.Add("buy_buff Team Radar")            'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Health")                'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Knife")                 'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Pistol")                'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Silent Killer")         'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Speed")                 'no Category
        frmCBS.cbCommands2.Items.Add("use_buff Team Radar")            'no Category

        '=== Base Commands ===

        frmCBS.cbCommands2.Items.Add("cl_showfps ""0""")             'no Category
        ' In a Visual Basic string, "" stands for one quote mark. The stored item is cl_showfps
        ' "0", 14 characters with the quotes, not cl_showfps 0.
        frmCBS.cbCommands2.Items.Add("cl_showfps ""1""")             'no Category
        frmCBS.cbCommands2.Items.Add("cl_showfps ""2""")             'no Category
        ' demoui and demoui2 take no argument here. Each is added as a plain command name.
        frmCBS.cbCommands2.Items.Add("demoui")                         'no Category
        frmCBS.cbCommands2.Items.Add("demoui2")                        'no Category
        ' echo, exec, say and say_team are added with no text after them. The item is just the
        ' command word.
        frmCBS.cbCommands2.Items.Add("echo")                           'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag 1337")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Awesome face")    'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Batman")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Boss")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Cool")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag default")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Fab")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Gay")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Hot")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Love")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Music")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Ninja")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Pokeball")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Rebel")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Rich")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Rusher")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Sexy")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag SWAG")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Triforce")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Trollface")       'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag U MAD tag")       'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Weed")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Win")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Wub Wub")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_chat_tag Yolo")            'no Category
        ' equip_hat and equip_trail follow the chat tags in one run under the same header. Each
        ' group is roughly alphabetical by the text after the command.
        frmCBS.cbCommands2.Items.Add("equip_hat Astronaut Helmut")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Baby Face Replacement") 'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Belicopter Bomb")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Blue Barrel")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Box Head")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Bucket Head")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Cake hat")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Cash register")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Combine Moniter")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Cone Head")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Creeper Hat")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Deadmau5 hat")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Deal With It")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Explosive Barrel")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Fedora")               'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Guy Fawkes Mask")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Headcrab")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat KFC Bucket")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Lamp shade")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Penis statue")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Pirate Hat")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Planet globe")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Pokeball Hat")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Pot Head")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Russian Hat")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Santa Hat")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Shoe Hat")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Skull Head")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Snowman Head")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Stove")                'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Television Head")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Top hatte")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Vaultboy Head")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Viking Hat")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Washing machine")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Watermelon Head")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_hat Wizard hatte")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail 8bit One Up Shroom Trail") 'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Australia")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Awesome")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Black Beam")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Blue Beam")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Canada")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Dark Blue Beam")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Default")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Dollar")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Electric")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Evil Face")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Footprints")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail GABEN")              'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Germany")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Green Beam")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Happy face")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Hearts")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Italy")              'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Lifepunch Logo")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail LOLOLO")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Mario Hat Trail")    'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Dirt")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Brick")    'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Cobblestone") 'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Diamond")  'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Gold")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Grass")    'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft TNT")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Track")    'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Minecraft Wood")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Ninja")              'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail One Up Trail")       'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Orange Beam")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Pedobear")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail period-colored")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Pikachu Trail")      'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Pink Beam")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Plasma")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Pokeball Trail")     'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Poland")             'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Purple Beam")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Rainbow")            'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Scotland")           'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Smoke")              'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Speed")              'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Trollfaec")          'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Turd")               'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail UK")                 'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail USA")                'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Weed")               'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail White Beam")         'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Yellow Beam")        'no Category
        frmCBS.cbCommands2.Items.Add("equip_trail Ying Yang")          'no Category
        ' From here to undo the entries are single command words with no arguments.
        frmCBS.cbCommands2.Items.Add("exec")                           'no Category
        frmCBS.cbCommands2.Items.Add("gm_showspare1")                  'no Category
        frmCBS.cbCommands2.Items.Add("gm_showspare2")                  'no Category
        frmCBS.cbCommands2.Items.Add("kill")                           'no Category
        frmCBS.cbCommands2.Items.Add("noclip")                         'no Category
        frmCBS.cbCommands2.Items.Add("record")                         'no Category
        frmCBS.cbCommands2.Items.Add("stop")                           'no Category
        frmCBS.cbCommands2.Items.Add("say")                            'no Category
        frmCBS.cbCommands2.Items.Add("say_team")                       'no Category
        frmCBS.cbCommands2.Items.Add("slot1")                          'no Category
        ' slot10 comes after slot1 and before slot2 because the list follows character order, not
        ' numeric order. Put a new slot entry by the same rule to keep the order.
        frmCBS.cbCommands2.Items.Add("slot10")                         'no Category
        frmCBS.cbCommands2.Items.Add("slot2")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot3")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot4")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot5")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot6")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot7")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot8")                          'no Category
        frmCBS.cbCommands2.Items.Add("slot9")                          'no Category
        frmCBS.cbCommands2.Items.Add("undo")                           'no Category

        '=== Weapons ===
        '== GG Weapons ==

        frmCBS.cbCommands2.Items.Add("use gg_ak47")                    'no Category
        ' Every weapon entry is the word use, a space, and a weapon name. The gg_, jb_ and
        ' lp_weapon_ prefixes mark the three groups set by the headers.
        frmCBS.cbCommands2.Items.Add("use gg_aug")                     'no Category
        frmCBS.cbCommands2.Items.Add("use gg_awp")                     'no Category
        frmCBS.cbCommands2.Items.Add("use gg_deagle")                  'no Category
        frmCBS.cbCommands2.Items.Add("use gg_elite")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_fiveseven")               'no Category
        frmCBS.cbCommands2.Items.Add("use gg_galil")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_glock")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_knife")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_m249")                    'no Category
        frmCBS.cbCommands2.Items.Add("use gg_m3")                      'no Category
        frmCBS.cbCommands2.Items.Add("use gg_m4a1")                    'no Category
        frmCBS.cbCommands2.Items.Add("use gg_mac10")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_mp5")                     'no Category
        frmCBS.cbCommands2.Items.Add("use gg_p228")                    'no Category
        frmCBS.cbCommands2.Items.Add("use gg_p90")                     'no Category
        frmCBS.cbCommands2.Items.Add("use gg_scout")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_sg552")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_tmp")                     'no Category
        frmCBS.cbCommands2.Items.Add("use gg_ump45")                   'no Category
        frmCBS.cbCommands2.Items.Add("use gg_xm1014")                  'no Category

        '== JB Weapons ==

        frmCBS.cbCommands2.Items.Add("use jb_ak47")                    'no Category
        ' The JB group has 24 entries, from the one above to jb_weaponfrisker.
        frmCBS.cbCommands2.Items.Add("use jb_aug")                     'no Category
        frmCBS.cbCommands2.Items.Add("use jb_awp")                     'no Category
        frmCBS.cbCommands2.Items.Add("use jb_deagle")                  'no Category
        frmCBS.cbCommands2.Items.Add("use jb_dodgeballcannon")         'no Category
        frmCBS.cbCommands2.Items.Add("use jb_fiveseven")               'no Category
        frmCBS.cbCommands2.Items.Add("use jb_galil")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_glock")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_hands")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_knife")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_m249")                    'no Category
        frmCBS.cbCommands2.Items.Add("use jb_m3")                      'no Category
        frmCBS.cbCommands2.Items.Add("use jb_m4a1")                    'no Category
        frmCBS.cbCommands2.Items.Add("use jb_mac10")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_medkit")                  'no Category
        frmCBS.cbCommands2.Items.Add("use jb_p228")                    'no Category
        frmCBS.cbCommands2.Items.Add("use jb_p90")                     'no Category
        frmCBS.cbCommands2.Items.Add("use jb_scout")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_sg552")                   'no Category
        frmCBS.cbCommands2.Items.Add("use jb_stunbaton")               'no Category
        frmCBS.cbCommands2.Items.Add("use jb_tmp")                     'no Category
        frmCBS.cbCommands2.Items.Add("use jb_tranquilizer")            'no Category
        frmCBS.cbCommands2.Items.Add("use jb_usp")                     'no Category
        frmCBS.cbCommands2.Items.Add("use jb_weaponfrisker")           'no Category

        '== Old LP Weapons ==

        frmCBS.cbCommands2.Items.Add("use lp_weapon_baseballbat")      'no Category
        ' The old LP group has nine use lp_weapon_ entries, counting the one above. The use_buff
        ' line after them is not a weapon.
        frmCBS.cbCommands2.Items.Add("use lp_weapon_chainsaw")         'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_crowbar")          'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_diamondsword")     'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_fryingpan")        'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_katana")           'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_pickaxe")          'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_pot")              'no Category
        frmCBS.cbCommands2.Items.Add("use lp_weapon_scythe")           'no Category
        ' This is index 235, the last of 236 entries in cbCommands2. The total is 27 movement
        ' entries, 13 buff entries, 141 base commands, 21 GG weapons, 24 JB weapons and 10 in the
        ' closing group.
        frmCBS.cbCommands2.Items.Add("use_buff Disguise")              'no Category

        ' cbCommands3 gets the same 236 strings as cbCommands2, in the same order. A change to one
        ' of the three lists has to be made in all three, or the pickers offer different commands.
        frmCBS.cbCommands3.Items.Add("+duck")                          'no Category
        frmCBS.cbCommands3.Items.Add("-duck")                          'no Category
        frmCBS.cbCommands3.Items.Add("+forward")                       'no Category
        frmCBS.cbCommands3.Items.Add("-forward")                       'no Category
        frmCBS.cbCommands3.Items.Add("+jump")                          'no Category
        frmCBS.cbCommands3.Items.Add("-jump")                          'no Category
        frmCBS.cbCommands3.Items.Add("+left")                          'no Category
        frmCBS.cbCommands3.Items.Add("-left")                          'no Category
        frmCBS.cbCommands3.Items.Add("+menu")                          'no Category
        frmCBS.cbCommands3.Items.Add("-menu")                          'no Category
        frmCBS.cbCommands3.Items.Add("+movedown")                      'no Category
        frmCBS.cbCommands3.Items.Add("-movedown")                      'no Category
        frmCBS.cbCommands3.Items.Add("+moveleft")                      'no Category
        frmCBS.cbCommands3.Items.Add("-moveleft")                      'no Category
        frmCBS.cbCommands3.Items.Add("+moveright")                     'no Category
        frmCBS.cbCommands3.Items.Add("-moveright")                     'no Category
        frmCBS.cbCommands3.Items.Add("+moveup")                        'no Category
        frmCBS.cbCommands3.Items.Add("-moveup")                        'no Category
        frmCBS.cbCommands3.Items.Add("+reload")                        'no Category
        frmCBS.cbCommands3.Items.Add("-reload")                        'no Category
        frmCBS.cbCommands3.Items.Add("+right")                         'no Category
        frmCBS.cbCommands3.Items.Add("-right")                         'no Category
        frmCBS.cbCommands3.Items.Add("+speed")                         'no Category
        frmCBS.cbCommands3.Items.Add("-speed")                         'no Category
        frmCBS.cbCommands3.Items.Add("+use")                           'no Category
        frmCBS.cbCommands3.Items.Add("+walk")                          'no Category
        frmCBS.cbCommands3.Items.Add("-walk")                          'no Category


        '=== Switch Buffs ===

        frmCBS.cbCommands3.Items.Add("buy_buff Disguise")              'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Health")                'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Knife")                 'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Pistol")                'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Silent Killer")         'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Speed")                 'no Category
        frmCBS.cbCommands3.Items.Add("buy_buff Team Radar")            'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Health")                'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Knife")                 'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Pistol")                'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Silent Killer")         'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Speed")                 'no Category
        frmCBS.cbCommands3.Items.Add("use_buff Team Radar")            'no Category

        '=== Base Commands ===

        frmCBS.cbCommands3.Items.Add("cl_showfps ""0""")             'no Category
        frmCBS.cbCommands3.Items.Add("cl_showfps ""1""")             'no Category
        frmCBS.cbCommands3.Items.Add("cl_showfps ""2""")             'no Category
        frmCBS.cbCommands3.Items.Add("demoui")                         'no Category
        frmCBS.cbCommands3.Items.Add("demoui2")                        'no Category
        frmCBS.cbCommands3.Items.Add("echo")                           'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag 1337")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Awesome face")    'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Batman")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Boss")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Cool")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag default")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Fab")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Gay")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Hot")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Love")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Music")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Ninja")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Pokeball")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Rebel")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Rich")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Rusher")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Sexy")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag SWAG")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Triforce")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Trollface")       'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag U MAD tag")       'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Weed")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Win")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Wub Wub")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_chat_tag Yolo")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Astronaut Helmut")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Baby Face Replacement") 'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Belicopter Bomb")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Blue Barrel")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Box Head")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Bucket Head")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Cake hat")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Cash register")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Combine Moniter")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Cone Head")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Creeper Hat")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Deadmau5 hat")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Deal With It")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Explosive Barrel")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Fedora")               'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Guy Fawkes Mask")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Headcrab")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat KFC Bucket")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Lamp shade")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Penis statue")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Pirate Hat")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Planet globe")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Pokeball Hat")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Pot Head")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Russian Hat")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Santa Hat")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Shoe Hat")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Skull Head")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Snowman Head")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Stove")                'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Television Head")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Top hatte")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Vaultboy Head")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Viking Hat")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Washing machine")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Watermelon Head")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_hat Wizard hatte")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail 8bit One Up Shroom Trail") 'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Australia")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Awesome")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Black Beam")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Blue Beam")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Canada")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Dark Blue Beam")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Default")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Dollar")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Electric")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Evil Face")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Footprints")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail GABEN")              'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Germany")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Green Beam")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Happy face")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Hearts")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Italy")              'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Lifepunch Logo")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail LOLOLO")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Mario Hat Trail")    'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Dirt")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Brick")    'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Cobblestone") 'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Diamond")  'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Gold")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Grass")    'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft TNT")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Track")    'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Minecraft Wood")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Ninja")              'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail One Up Trail")       'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Orange Beam")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Pedobear")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail period-colored")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Pikachu Trail")      'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Pink Beam")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Plasma")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Pokeball Trail")     'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Poland")             'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Purple Beam")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Rainbow")            'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Scotland")           'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Smoke")              'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Speed")              'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Trollfaec")          'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Turd")               'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail UK")                 'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail USA")                'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Weed")               'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail White Beam")         'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Yellow Beam")        'no Category
        frmCBS.cbCommands3.Items.Add("equip_trail Ying Yang")          'no Category
        frmCBS.cbCommands3.Items.Add("exec")                           'no Category
        frmCBS.cbCommands3.Items.Add("gm_showspare1")                  'no Category
        frmCBS.cbCommands3.Items.Add("gm_showspare2")                  'no Category
        frmCBS.cbCommands3.Items.Add("kill")                           'no Category
        frmCBS.cbCommands3.Items.Add("noclip")                         'no Category
        frmCBS.cbCommands3.Items.Add("record")                         'no Category
        frmCBS.cbCommands3.Items.Add("stop")                           'no Category
        frmCBS.cbCommands3.Items.Add("say")                            'no Category
        frmCBS.cbCommands3.Items.Add("say_team")                       'no Category
        ' slot10 follows slot1 here too, so the slot entries are in the same order as in
        ' cbCommands2.
        frmCBS.cbCommands3.Items.Add("slot1")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot10")                         'no Category
        frmCBS.cbCommands3.Items.Add("slot2")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot3")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot4")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot5")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot6")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot7")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot8")                          'no Category
        frmCBS.cbCommands3.Items.Add("slot9")                          'no Category
        frmCBS.cbCommands3.Items.Add("undo")                           'no Category

        '=== Weapons ===
        '== GG Weapons ==

        frmCBS.cbCommands3.Items.Add("use gg_ak47")                    'no Category
        frmCBS.cbCommands3.Items.Add("use gg_aug")                     'no Category
        frmCBS.cbCommands3.Items.Add("use gg_awp")                     'no Category
        frmCBS.cbCommands3.Items.Add("use gg_deagle")                  'no Category
        frmCBS.cbCommands3.Items.Add("use gg_elite")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_fiveseven")               'no Category
        frmCBS.cbCommands3.Items.Add("use gg_galil")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_glock")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_knife")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_m249")                    'no Category
        frmCBS.cbCommands3.Items.Add("use gg_m3")                      'no Category
        frmCBS.cbCommands3.Items.Add("use gg_m4a1")                    'no Category
        frmCBS.cbCommands3.Items.Add("use gg_mac10")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_mp5")                     'no Category
        frmCBS.cbCommands3.Items.Add("use gg_p228")                    'no Category
        frmCBS.cbCommands3.Items.Add("use gg_p90")                     'no Category
        frmCBS.cbCommands3.Items.Add("use gg_scout")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_sg552")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_tmp")                     'no Category
        frmCBS.cbCommands3.Items.Add("use gg_ump45")                   'no Category
        frmCBS.cbCommands3.Items.Add("use gg_xm1014")                  'no Category

        '== JB Weapons ==

        frmCBS.cbCommands3.Items.Add("use jb_ak47")                    'no Category
        frmCBS.cbCommands3.Items.Add("use jb_aug")                     'no Category
        frmCBS.cbCommands3.Items.Add("use jb_awp")                     'no Category
        frmCBS.cbCommands3.Items.Add("use jb_deagle")                  'no Category
        frmCBS.cbCommands3.Items.Add("use jb_dodgeballcannon")         'no Category
        frmCBS.cbCommands3.Items.Add("use jb_fiveseven")               'no Category
        frmCBS.cbCommands3.Items.Add("use jb_galil")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_glock")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_hands")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_knife")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_m249")                    'no Category
        frmCBS.cbCommands3.Items.Add("use jb_m3")                      'no Category
        frmCBS.cbCommands3.Items.Add("use jb_m4a1")                    'no Category
        frmCBS.cbCommands3.Items.Add("use jb_mac10")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_medkit")                  'no Category
        frmCBS.cbCommands3.Items.Add("use jb_p228")                    'no Category
        frmCBS.cbCommands3.Items.Add("use jb_p90")                     'no Category
        frmCBS.cbCommands3.Items.Add("use jb_scout")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_sg552")                   'no Category
        frmCBS.cbCommands3.Items.Add("use jb_stunbaton")               'no Category
        frmCBS.cbCommands3.Items.Add("use jb_tmp")                     'no Category
        frmCBS.cbCommands3.Items.Add("use jb_tranquilizer")            'no Category
        frmCBS.cbCommands3.Items.Add("use jb_usp")                     'no Category
        frmCBS.cbCommands3.Items.Add("use jb_weaponfrisker")           'no Category

        '== Old LP Weapons ==

        frmCBS.cbCommands3.Items.Add("use lp_weapon_baseballbat")      'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_chainsaw")         'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_crowbar")          'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_diamondsword")     'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_fryingpan")        'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_katana")           'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_pickaxe")          'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_pot")              'no Category
        frmCBS.cbCommands3.Items.Add("use lp_weapon_scythe")           'no Category
        ' As in cbCommands2, use_buff Disguise is added last, at index 235.
        frmCBS.cbCommands3.Items.Add("use_buff Disguise")              'no Category

        ' cbCommands4 is the third identical copy of the cbCommands2 list, 236 entries starting
        ' with +duck at index 0. Keep it in step with the other two.
        frmCBS.cbCommands4.Items.Add("+duck")                          'no Category
        frmCBS.cbCommands4.Items.Add("-duck")                          'no Category
        frmCBS.cbCommands4.Items.Add("+forward")                       'no Category
        frmCBS.cbCommands4.Items.Add("-forward")                       'no Category
        frmCBS.cbCommands4.Items.Add("+jump")                          'no Category
        frmCBS.cbCommands4.Items.Add("-jump")                          'no Category
        frmCBS.cbCommands4.Items.Add("+left")                          'no Category
        frmCBS.cbCommands4.Items.Add("-left")                          'no Category
        frmCBS.cbCommands4.Items.Add("+menu")                          'no Category
        frmCBS.cbCommands4.Items.Add("-menu")                          'no Category
        frmCBS.cbCommands4.Items.Add("+movedown")                      'no Category
        frmCBS.cbCommands4.Items.Add("-movedown")                      'no Category
        frmCBS.cbCommands4.Items.Add("+moveleft")                      'no Category
        frmCBS.cbCommands4.Items.Add("-moveleft")                      'no Category
        frmCBS.cbCommands4.Items.Add("+moveright")                     'no Category
        frmCBS.cbCommands4.Items.Add("-moveright")                     'no Category
        frmCBS.cbCommands4.Items.Add("+moveup")                        'no Category
        frmCBS.cbCommands4.Items.Add("-moveup")                        'no Category
        frmCBS.cbCommands4.Items.Add("+reload")                        'no Category
        frmCBS.cbCommands4.Items.Add("-reload")                        'no Category
        frmCBS.cbCommands4.Items.Add("+right")                         'no Category
        frmCBS.cbCommands4.Items.Add("-right")                         'no Category
        frmCBS.cbCommands4.Items.Add("+speed")                         'no Category
        frmCBS.cbCommands4.Items.Add("-speed")                         'no Category
        frmCBS.cbCommands4.Items.Add("+use")                           'no Category
        frmCBS.cbCommands4.Items.Add("+walk")                          'no Category
        frmCBS.cbCommands4.Items.Add("-walk")                          'no Category


        '=== Switch Buffs ===

        frmCBS.cbCommands4.Items.Add("buy_buff Disguise")              'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Health")                'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Knife")                 'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Pistol")                'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Silent Killer")         'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Speed")                 'no Category
        frmCBS.cbCommands4.Items.Add("buy_buff Team Radar")            'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Health")                'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Knife")                 'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Pistol")                'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Silent Killer")         'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Speed")                 'no Category
        frmCBS.cbCommands4.Items.Add("use_buff Team Radar")            'no Category

        '=== Base Commands ===

        frmCBS.cbCommands4.Items.Add("cl_showfps ""0""")             'no Category
        frmCBS.cbCommands4.Items.Add("cl_showfps ""1""")             'no Category
        frmCBS.cbCommands4.Items.Add("cl_showfps ""2""")             'no Category
        frmCBS.cbCommands4.Items.Add("demoui")                         'no Category
        frmCBS.cbCommands4.Items.Add("demoui2")                        'no Category
        frmCBS.cbCommands4.Items.Add("echo")                           'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag 1337")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Awesome face")    'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Batman")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Boss")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Cool")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag default")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Fab")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Gay")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Hot")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Love")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Music")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Ninja")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Pokeball")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Rebel")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Rich")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Rusher")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Sexy")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag SWAG")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Triforce")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Trollface")       'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag U MAD tag")       'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Weed")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Win")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Wub Wub")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_chat_tag Yolo")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Astronaut Helmut")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Baby Face Replacement") 'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Belicopter Bomb")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Blue Barrel")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Box Head")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Bucket Head")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Cake hat")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Cash register")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Combine Moniter")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Cone Head")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Creeper Hat")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Deadmau5 hat")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Deal With It")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Explosive Barrel")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Fedora")               'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Guy Fawkes Mask")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Headcrab")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat KFC Bucket")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Lamp shade")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Penis statue")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Pirate Hat")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Planet globe")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Pokeball Hat")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Pot Head")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Russian Hat")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Santa Hat")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Shoe Hat")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Skull Head")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Snowman Head")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Stove")                'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Television Head")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Top hatte")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Vaultboy Head")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Viking Hat")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Washing machine")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Watermelon Head")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_hat Wizard hatte")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail 8bit One Up Shroom Trail") 'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Australia")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Awesome")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Black Beam")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Blue Beam")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Canada")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Dark Blue Beam")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Default")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Dollar")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Electric")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Evil Face")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Footprints")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail GABEN")              'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Germany")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Green Beam")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Happy face")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Hearts")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Italy")              'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Lifepunch Logo")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail LOLOLO")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Mario Hat Trail")    'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Dirt")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Brick")    'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Cobblestone") 'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Diamond")  'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Gold")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Grass")    'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft TNT")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Track")    'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Minecraft Wood")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Ninja")              'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail One Up Trail")       'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Orange Beam")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Pedobear")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail period-colored")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Pikachu Trail")      'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Pink Beam")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Plasma")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Pokeball Trail")     'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Poland")             'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Purple Beam")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Rainbow")            'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Scotland")           'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Smoke")              'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Speed")              'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Trollfaec")          'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Turd")               'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail UK")                 'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail USA")                'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Weed")               'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail White Beam")         'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Yellow Beam")        'no Category
        frmCBS.cbCommands4.Items.Add("equip_trail Ying Yang")          'no Category
        frmCBS.cbCommands4.Items.Add("exec")                           'no Category
        frmCBS.cbCommands4.Items.Add("gm_showspare1")                  'no Category
        frmCBS.cbCommands4.Items.Add("gm_showspare2")                  'no Category
        frmCBS.cbCommands4.Items.Add("kill")                           'no Category
        frmCBS.cbCommands4.Items.Add("noclip")                         'no Category
        frmCBS.cbCommands4.Items.Add("record")                         'no Category
        frmCBS.cbCommands4.Items.Add("stop")                           'no Category
        frmCBS.cbCommands4.Items.Add("say")                            'no Category
        frmCBS.cbCommands4.Items.Add("say_team")                       'no Category
        ' The slot entries are in character order here too: slot1, slot10, then slot2 to slot9.
        frmCBS.cbCommands4.Items.Add("slot1")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot10")                         'no Category
        frmCBS.cbCommands4.Items.Add("slot2")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot3")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot4")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot5")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot6")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot7")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot8")                          'no Category
        frmCBS.cbCommands4.Items.Add("slot9")                          'no Category
        frmCBS.cbCommands4.Items.Add("undo")                           'no Category

        '=== Weapons ===
        '== GG Weapons ==

        frmCBS.cbCommands4.Items.Add("use gg_ak47")                    'no Category
        frmCBS.cbCommands4.Items.Add("use gg_aug")                     'no Category
        frmCBS.cbCommands4.Items.Add("use gg_awp")                     'no Category
        frmCBS.cbCommands4.Items.Add("use gg_deagle")                  'no Category
        frmCBS.cbCommands4.Items.Add("use gg_elite")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_fiveseven")               'no Category
        frmCBS.cbCommands4.Items.Add("use gg_galil")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_glock")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_knife")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_m249")                    'no Category
        frmCBS.cbCommands4.Items.Add("use gg_m3")                      'no Category
        frmCBS.cbCommands4.Items.Add("use gg_m4a1")                    'no Category
        frmCBS.cbCommands4.Items.Add("use gg_mac10")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_mp5")                     'no Category
        frmCBS.cbCommands4.Items.Add("use gg_p228")                    'no Category
        frmCBS.cbCommands4.Items.Add("use gg_p90")                     'no Category
        frmCBS.cbCommands4.Items.Add("use gg_scout")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_sg552")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_tmp")                     'no Category
        frmCBS.cbCommands4.Items.Add("use gg_ump45")                   'no Category
        frmCBS.cbCommands4.Items.Add("use gg_xm1014")                  'no Category

        '== JB Weapons ==

        frmCBS.cbCommands4.Items.Add("use jb_ak47")                    'no Category
        frmCBS.cbCommands4.Items.Add("use jb_aug")                     'no Category
        frmCBS.cbCommands4.Items.Add("use jb_awp")                     'no Category
        frmCBS.cbCommands4.Items.Add("use jb_deagle")                  'no Category
        frmCBS.cbCommands4.Items.Add("use jb_dodgeballcannon")         'no Category
        frmCBS.cbCommands4.Items.Add("use jb_fiveseven")               'no Category
        frmCBS.cbCommands4.Items.Add("use jb_galil")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_glock")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_hands")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_knife")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_m249")                    'no Category
        frmCBS.cbCommands4.Items.Add("use jb_m3")                      'no Category
        frmCBS.cbCommands4.Items.Add("use jb_m4a1")                    'no Category
        frmCBS.cbCommands4.Items.Add("use jb_mac10")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_medkit")                  'no Category
        frmCBS.cbCommands4.Items.Add("use jb_p228")                    'no Category
        frmCBS.cbCommands4.Items.Add("use jb_p90")                     'no Category
        frmCBS.cbCommands4.Items.Add("use jb_scout")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_sg552")                   'no Category
        frmCBS.cbCommands4.Items.Add("use jb_stunbaton")               'no Category
        frmCBS.cbCommands4.Items.Add("use jb_tmp")                     'no Category
        frmCBS.cbCommands4.Items.Add("use jb_tranquilizer")            'no Category
        frmCBS.cbCommands4.Items.Add("use jb_usp")                     'no Category
        frmCBS.cbCommands4.Items.Add("use jb_weaponfrisker")           'no Category

        '== Old LP Weapons ==

        frmCBS.cbCommands4.Items.Add("use lp_weapon_baseballbat")      'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_chainsaw")         'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_crowbar")          'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_diamondsword")     'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_fryingpan")        'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_katana")           'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_pickaxe")          'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_pot")              'no Category
        frmCBS.cbCommands4.Items.Add("use lp_weapon_scythe")           'no Category
        ' This is the last item in cbCommands4, at index 235. After this line, cbCommands2,
        ' cbCommands3 and cbCommands4 each hold 236 entries and cbCommands1 holds 44.
        frmCBS.cbCommands4.Items.Add("use_buff Disguise")              'no Category

    End Sub
End Module
