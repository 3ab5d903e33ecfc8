' Edits the settings that a separate behaviour script reads: Form1_Load fills the form's controls
' from config.ini, and Button3_Click reads them back to write config.ini, setting.lua and new.dat.
' Both handlers turn the same integer codes into control states and back, so a change to a mapping
' on one side must be mirrored on the other. config.ini has no keys: each value is identified only
' by its position, so the read order in Form1_Load and the write order in Button3_Click must stay
' in step. The form's controls are the only state the handlers share. Button1 starts homuntalk.exe
' and Button2 resets friend.ini, and every file name is a relative path resolved against the
' process's current directory.
Option Strict On

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads. It reads every block of config.ini into locals and text
    ''' boxes, then turns the integer locals into control states after the loop, so only the last
    ''' block read affects the checkboxes, radios and combos. If config.ini does not exist, the
    ''' StreamReader constructor throws FileNotFoundException before any control is touched.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The relative path points to the current working directory, which need not be the folder
        ' holding the executable.
        Dim sr As New System.IO.StreamReader("config.ini")

        ' These locals start at 0 on every load. With an empty config.ini the loop body never runs
        ' and all of them stay 0, so the mapping below selects the owner radio, round type 0 and
        ' the first string in both type combos, and changes nothing else.
        Dim act_type As Integer
        Dim act_type_switch As Integer
        Dim atk_priority1 As Integer
        Dim atk_priority2 As Integer
        Dim active_priority As Integer
        Dim owner_target As Integer
        Dim lv_filter As Integer
        Dim maai_SW As Integer
        Dim option_mode As Integer
        Dim stuck_check As Integer
        Dim no_side_atk As Integer
        Dim near_pc As Integer
        Dim atk_pc_to_mob As Integer
        Dim atk_mob_to_pc As Integer
        Dim as_switch As Integer
        Dim first_skill As Integer
        Dim skill_on_attack As Integer
        Dim as_type As Integer
        Dim app_switch As Integer
        Dim app_type As Integer
        Dim app_safety As Integer
        Dim round_type As Integer
        Dim round_direc As Integer
        Dim homuntalk As Integer
        Dim random_msg As Integer
        Dim auto_friend_load As Integer
        Dim sideatk_lv As Integer

        ' Each pass reads exactly 63 lines, one per statement below and in the same order that
        ' Button3_Click writes them. Any line added, removed or moved here must be matched there.
        ' If the file holds more than 63 lines, later blocks overwrite earlier ones. Past the end,
        ' ReadLine returns Nothing, which leaves text boxes empty. A blank or non-numeric line
        ' read with CInt throws InvalidCastException and aborts the load, and Using still closes
        ' the file.
        Using sr
        ' EndOfStream is checked only between blocks. A file cut short partway through a block
        ' still finishes the block, and CInt turns each missing line, read as Nothing, into 0.
        Do Until sr.EndOfStream


            ' CInt parses with the current culture and rounds fractions to the nearest even
            ' integer. For example, "1.5" and "2.5" both become 2.
            act_type = CInt(sr.ReadLine)
            act_type_switch = CInt(sr.ReadLine)
            ' Text lines are copied unchanged with no check that they are numbers. Button3_Click
            ' later writes them back verbatim, and it also uses them as the right-hand side of the
            ' Lua assignments.
            wait_range.Text = sr.ReadLine
            atk_priority1 = CInt(sr.ReadLine)
            atk_priority2 = CInt(sr.ReadLine)
            active_priority = CInt(sr.ReadLine)
            che_search_range.Text = sr.ReadLine
            hom_search_range.Text = sr.ReadLine
            owner_target = CInt(sr.ReadLine)
            h_attack_hp_max.Text = sr.ReadLine
            h_attack_sp_max.Text = sr.ReadLine
            lv_filter = CInt(sr.ReadLine)
            idiot_lv.Text = sr.ReadLine
            predator_lv.Text = sr.ReadLine
            no_skill_lv.Text = sr.ReadLine
            atk_range.Text = sr.ReadLine
            skl_range.Text = sr.ReadLine
            maai_SW = CInt(sr.ReadLine)
            maai_range.Text = sr.ReadLine
            option_mode = CInt(sr.ReadLine)
            stuck_check = CInt(sr.ReadLine)
            no_side_atk = CInt(sr.ReadLine)
            near_pc = CInt(sr.ReadLine)
            near_pc_range.Text = sr.ReadLine
            atk_pc_to_mob = CInt(sr.ReadLine)
            atk_mob_to_pc = CInt(sr.ReadLine)
            as_switch = CInt(sr.ReadLine)
            first_skill = CInt(sr.ReadLine)
            skill_on_attack = CInt(sr.ReadLine)
            skill_sp.Text = sr.ReadLine
            as_type = CInt(sr.ReadLine)
            auto_skill_lv.Text = sr.ReadLine
            skill_delay.Text = sr.ReadLine
            boost_hp.Text = sr.ReadLine
            skill_per_100.Text = sr.ReadLine
            skill_per_80.Text = sr.ReadLine
            skill_per_60.Text = sr.ReadLine
            skill_per_40.Text = sr.ReadLine
            skill_per_20.Text = sr.ReadLine
            first_skill_per.Text = sr.ReadLine
            app_switch = CInt(sr.ReadLine)
            app_hp.Text = sr.ReadLine
            app_type = CInt(sr.ReadLine)
            app_lv.Text = sr.ReadLine
            app_delay.Text = sr.ReadLine
            app_safety = CInt(sr.ReadLine)
            app_stop_count.Text = sr.ReadLine
            round_type = CInt(sr.ReadLine)
            round_area.Text = sr.ReadLine
            round_direc = CInt(sr.ReadLine)
            degree_inclement.Text = sr.ReadLine
            start_time.Text = sr.ReadLine
            round_speed.Text = sr.ReadLine
            homuntalk = CInt(sr.ReadLine)
            random_msg = CInt(sr.ReadLine)
            msg_time.Text = sr.ReadLine
            auto_friend_load = CInt(sr.ReadLine)
            sideatk_lv = CInt(sr.ReadLine)
            hateful_lv.Text = sr.ReadLine
            no_skill_mdef1.Text = sr.ReadLine
            no_skill_mdef2.Text = sr.ReadLine
            no_skill_holy.Text = sr.ReadLine
            no_skill_Dark.Text = sr.ReadLine
        Loop
        End Using

        ' Each flag checks its box only when the value is exactly 1. Nothing here ever unchecks a
        ' box, so a 0 leaves whatever state the designer set.
        If act_type = 1 Then
            check_act_type.Checked = True
        End If

        If act_type_switch = 1 Then
            check_act_type_switch.Checked = True
        End If

        ' Unlike the flags, this pair is always set: 0 selects the owner radio and any other value
        ' selects the homun radio.
        If atk_priority1 = 0 Then
            radio_atk_priority1_owner.Checked = True
        Else
            radio_atk_priority1_homun.Checked = True

        End If
        ' Button3_Click writes 0, 1, 3 and 4. Any other value selects no radio, so the designer's
        ' default choice remains.
        Select Case atk_priority2
            Case 0
                radio_dist_hom.Checked = True
            Case 1
                radio_dist_owner.Checked = True
            Case 3
                radio_lvhigh.Checked = True
            Case 4
                radio_lvlow.Checked = True
        End Select

        If active_priority = 1 Then
            check_active_priority.Checked = True
        End If

        If owner_target = 1 Then
            check_owner_target.Checked = True
        End If

        If lv_filter = 1 Then
            check_lv_filter.Checked = True
        End If

        If maai_SW = 1 Then
            check_maai_switch.Checked = True
        End If

        If option_mode = 1 Then
            check_option_mode.Checked = True
        End If

        If stuck_check = 1 Then
            check_stuck_check.Checked = True
        End If


        If no_side_atk = 1 Then
            check_no_side_atk.Checked = True
        End If

        If near_pc = 1 Then
            check_near_pc.Checked = True
        End If

        If atk_pc_to_mob = 1 Then
            check_atk_pc_to_mob.Checked = True
        End If

        If atk_mob_to_pc = 1 Then
            check_atk_mob_to_pc.Checked = True
        End If

        If as_switch = 1 Then
            check_as_switch.Checked = True
        End If

        If first_skill = 1 Then
            check_first_skill.Checked = True
        End If

        If skill_on_attack = 1 Then
            check_skill_on_attack.Checked = True
        End If

        ' 0 selects the first string and every other value selects the second. Button3_Click maps
        ' the first string back to 0 and any other text to 1, so both values survive a save and
        ' reload.
        If as_type = 0 Then
            combo_as_type.Text = "％"
        Else
            combo_as_type.Text = "実値"
        End If

        If app_switch = 1 Then
            check_app_switch.Checked = True
        End If

        ' Follows the same two-string mapping as as_type, and Button3_Click reverses it the same
        ' way.
        If app_type = 0 Then
            combo_app_type.Text = "％"
        Else
            combo_app_type.Text = "実値"
        End If

        If app_safety = 1 Then
            check_app_safety.Checked = True
        End If

        ' Only codes 0 to 4 select a radio. Any other value leaves the designer's choice, and the
        ' next save writes back whichever radio is then checked.
        Select Case round_type
            Case 0
                radio_round_type_0.Checked = True
            Case 1
                radio_round_type_1.Checked = True
            Case 2
                radio_round_type_2.Checked = True
            Case 3
                radio_round_type_3.Checked = True
            Case 4
                radio_round_type_4.Checked = True
        End Select

        ' Only 1 and -1 set the combo text. A 0, such as one from an empty file, leaves the combo
        ' as the designer set it.
        If round_direc = 1 Then
            combo_round_direc.Text = "左回り"
        ElseIf round_direc = -1 Then
            combo_round_direc.Text = "右回り"
        End If

        If homuntalk = 1 Then
            check_homuntalk.Checked = True
        End If

        If random_msg = 1 Then
            check_random_msg.Checked = True
        End If

        If auto_friend_load = 1 Then
            check_auto_friend_load.Checked = True
        End If

        ' Codes 1 to 3 each pick a radio. A 0, which Button3_Click writes when no level radio is
        ' checked, selects none.
        Select Case sideatk_lv
            Case 1
                radio_sideatk_lv1.Checked = True
            Case 2
                radio_sideatk_lv2.Checked = True
            Case 3
                radio_sideatk_lv3.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Saves the form twice from the same locals: config.ini for reloading and setting.lua for the
    ''' behaviour script. Both files must list the same 63 values. The Lua names do not always match
    ''' the local names, for example maai_SW becomes MAAI_SWITCH.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' These locals start at 0 on every click. Any control that maps to no value below
        ' therefore saves as 0. For example, atk_priority2 becomes 0, the same as radio_dist_hom,
        ' when none of its radios is checked.
        Dim act_type As Integer
        Dim act_type_switch As Integer
        Dim atk_priority1 As Integer
        Dim atk_priority2 As Integer
        Dim active_priority As Integer
        Dim owner_target As Integer
        Dim lv_filter As Integer
        Dim maai_SW As Integer
        Dim option_mode As Integer
        Dim stuck_check As Integer
        Dim no_side_atk As Integer
        Dim near_pc As Integer
        Dim atk_pc_to_mob As Integer
        Dim atk_mob_to_pc As Integer
        Dim as_switch As Integer
        Dim first_skill As Integer
        Dim skill_on_attack As Integer
        Dim as_type As Integer
        Dim app_switch As Integer
        Dim app_type As Integer
        Dim app_safety As Integer
        Dim round_type As Integer
        Dim round_direc As Integer
        Dim homuntalk As Integer
        Dim random_msg As Integer
        Dim auto_friend_load As Integer
        Dim sideatk_lv As Integer

        ' Checkbox flags are saved as 1 or 0, which is the exact form Form1_Load tests for.
        If check_act_type.Checked = True Then
            act_type = 1
        Else : act_type = 0

        End If

        If check_act_type_switch.Checked = True Then
            act_type_switch = 1
        Else : act_type_switch = 0

        End If

        ' If neither radio is checked, atk_priority1 stays 0, which Form1_Load reloads as the
        ' owner radio.
        If radio_atk_priority1_owner.Checked = True Then
            atk_priority1 = 0
        ElseIf radio_atk_priority1_homun.Checked = True Then
            atk_priority1 = 1
        End If


        ' The ElseIf chain takes the first checked radio. The group normally has only one checked,
        ' so the order matters only for the codes each radio gets.
        If radio_dist_hom.Checked = True Then
            atk_priority2 = 0
        ElseIf radio_dist_owner.Checked = True Then
            atk_priority2 = 1
        ElseIf radio_lvhigh.Checked = True Then
            atk_priority2 = 3
        ElseIf radio_lvlow.Checked = True Then
            atk_priority2 = 4
        End If

        ' This If has no Else, so an unchecked box relies on the local's starting value of 0.
        If check_active_priority.Checked = True Then
            active_priority = 1
        End If

        If check_owner_target.Checked = True Then
            owner_target = 1
        Else : owner_target = 0
        End If

        If check_lv_filter.Checked = True Then
            lv_filter = 1
        Else : lv_filter = 0

        End If

        If check_maai_switch.Checked = True Then
            maai_SW = 1
        Else : maai_SW = 0
        End If

        If check_option_mode.Checked = True Then
            option_mode = 1
        Else : option_mode = 0
        End If

        If check_stuck_check.Checked = True Then
            stuck_check = 1
        Else : stuck_check = 0
        End If

        If check_no_side_atk.Checked = True Then
            no_side_atk = 1
        Else : no_side_atk = 0
        End If

        If check_near_pc.Checked = True Then
            near_pc = 1
        Else : near_pc = 0
        End If

        If check_atk_pc_to_mob.Checked = True Then
            atk_pc_to_mob = 1
        Else : atk_pc_to_mob = 0
        End If

        If check_atk_mob_to_pc.Checked = True Then
            atk_mob_to_pc = 1
        Else : atk_mob_to_pc = 0
        End If

        If check_as_switch.Checked = True Then
            as_switch = 1
        Else : as_switch = 0
        End If

        If check_first_skill.Checked = True Then
            first_skill = 1
        Else : first_skill = 0
        End If

        If check_skill_on_attack.Checked = True Then
            skill_on_attack = 1
        Else : skill_on_attack = 0
        End If

        ' The comparison is exact and ordinal. Any other text, including an empty combo, saves as
        ' 1.
        If combo_as_type.Text = "％" Then
            as_type = 0
        Else : as_type = 1
        End If

        If check_app_switch.Checked = True Then
            app_switch = 1
        Else : app_switch = 0
        End If

        ' Uses the same exact-text test as as_type: anything other than the first string becomes
        ' 1.
        If combo_app_type.Text = "％" Then
            app_type = 0
        Else : app_type = 1
        End If

        If check_app_safety.Checked = True Then
            app_safety = 1
        Else : app_safety = 0
        End If

        ' If no radio is checked, round_type stays 0, and the next load then selects
        ' radio_round_type_0.
        If radio_round_type_0.Checked = True Then
            round_type = 0
        ElseIf radio_round_type_1.Checked = True Then
            round_type = 1
        ElseIf radio_round_type_2.Checked = True Then
            round_type = 2
        ElseIf radio_round_type_3.Checked = True Then
            round_type = 3
        ElseIf radio_round_type_4.Checked = True Then
            round_type = 4
        End If

        ' Any text other than the first string, including an empty combo, saves as -1. Form1_Load
        ' then reloads it as the second string.
        If combo_round_direc.Text = "左回り" Then
            round_direc = 1
        Else : round_direc = -1
        End If

        If check_homuntalk.Checked = True Then
            homuntalk = 1
        Else
            homuntalk = 0
        End If

        If check_random_msg.Checked = True Then
            random_msg = 1
        Else
            random_msg = 0
        End If

        If check_auto_friend_load.Checked = True Then
            auto_friend_load = 1
        Else
            auto_friend_load = 0
        End If

        ' If no level radio is checked, sideatk_lv stays 0, and the next load selects none of
        ' them.
        If radio_sideatk_lv1.Checked = True Then
            sideatk_lv = 1
        ElseIf radio_sideatk_lv2.Checked = True Then
            sideatk_lv = 2
        ElseIf radio_sideatk_lv3.Checked = True Then
            sideatk_lv = 3
        End If

        ' The constructor creates config.ini or overwrites it, using UTF-8 encoding.
        Dim sw As New System.IO.StreamWriter("config.ini")

        ' These 63 WriteLine calls define the line positions that Form1_Load reads back. Integers
        ' are written in decimal, so -1 appears as "-1".
        sw.WriteLine(act_type)
        sw.WriteLine(act_type_switch)
        sw.WriteLine(wait_range.Text)
        sw.WriteLine(atk_priority1)
        sw.WriteLine(atk_priority2)
        sw.WriteLine(active_priority)
        sw.WriteLine(che_search_range.Text)
        sw.WriteLine(hom_search_range.Text)
        sw.WriteLine(owner_target)
        sw.WriteLine(h_attack_hp_max.Text)
        sw.WriteLine(h_attack_sp_max.Text)
        sw.WriteLine(lv_filter)
        sw.WriteLine(idiot_lv.Text)
        sw.WriteLine(predator_lv.Text)
        sw.WriteLine(no_skill_lv.Text)
        sw.WriteLine(atk_range.Text)
        sw.WriteLine(skl_range.Text)
        sw.WriteLine(maai_SW)
        sw.WriteLine(maai_range.Text)
        sw.WriteLine(option_mode)
        sw.WriteLine(stuck_check)
        sw.WriteLine(no_side_atk)
        sw.WriteLine(near_pc)
        sw.WriteLine(near_pc_range.Text)
        sw.WriteLine(atk_pc_to_mob)
        sw.WriteLine(atk_mob_to_pc)
        sw.WriteLine(as_switch)
        sw.WriteLine(first_skill)
        sw.WriteLine(skill_on_attack)
        sw.WriteLine(skill_sp.Text)
        sw.WriteLine(as_type)
        sw.WriteLine(auto_skill_lv.Text)
        sw.WriteLine(skill_delay.Text)
        sw.WriteLine(boost_hp.Text)
        sw.WriteLine(skill_per_100.Text)
        sw.WriteLine(skill_per_80.Text)
        sw.WriteLine(skill_per_60.Text)
        sw.WriteLine(skill_per_40.Text)
        sw.WriteLine(skill_per_20.Text)
        sw.WriteLine(first_skill_per.Text)
        sw.WriteLine(app_switch)
        sw.WriteLine(app_hp.Text)
        sw.WriteLine(app_type)
        sw.WriteLine(app_lv.Text)
        sw.WriteLine(app_delay.Text)
        sw.WriteLine(app_safety)
        sw.WriteLine(app_stop_count.Text)
        sw.WriteLine(round_type)
        sw.WriteLine(round_area.Text)
        sw.WriteLine(round_direc)
        sw.WriteLine(degree_inclement.Text)
        sw.WriteLine(start_time.Text)
        sw.WriteLine(round_speed.Text)
        sw.WriteLine(homuntalk)
        sw.WriteLine(random_msg)
        sw.WriteLine(msg_time.Text)
        sw.WriteLine(auto_friend_load)
        sw.WriteLine(sideatk_lv)
        sw.WriteLine(hateful_lv.Text)
        sw.WriteLine(no_skill_mdef1.Text)
        sw.WriteLine(no_skill_mdef2.Text)
        sw.WriteLine(no_skill_holy.Text)
        sw.WriteLine(no_skill_Dark.Text)
        ' Closing flushes config.ini completely before setting.lua is opened.
        sw.Close()

        ' Each pair of calls writes one line of the form NAME = value. A text box value is copied
        ' as typed, so its content becomes the Lua expression assigned to the name.
        Dim sw2 As New System.IO.StreamWriter("setting.lua")

        sw2.Write("ACT_TYPE = ")
        sw2.WriteLine(act_type)
        sw2.Write("ACT_TYPE_SWITCH = ")
        sw2.WriteLine(act_type_switch)
        sw2.Write("WAIT_RANGE = ")
        sw2.WriteLine(wait_range.Text)
        sw2.Write("ATK_PRIORITY1 = ")
        sw2.WriteLine(atk_priority1)
        sw2.Write("ATK_PRIORITY2 = ")
        sw2.WriteLine(atk_priority2)
        sw2.Write("ACTIVE_PRIORITY = ")
        sw2.WriteLine(active_priority)
        sw2.Write("CHE_SEARCH_RANGE = ")
        sw2.WriteLine(che_search_range.Text)
        sw2.Write("HOM_SEARCH_RANGE = ")
        sw2.WriteLine(hom_search_range.Text)
        sw2.Write("OWNER_TARGET = ")
        sw2.WriteLine(owner_target)
        sw2.Write("H_ATTACK_HP_MAX = ")
        sw2.WriteLine(h_attack_hp_max.Text)
        sw2.Write("H_ATTACK_SP_MAX = ")
        sw2.WriteLine(h_attack_sp_max.Text)
        sw2.Write("LV_FILTER = ")
        sw2.WriteLine(lv_filter)
        sw2.Write("IDIOT_LV = ")
        sw2.WriteLine(idiot_lv.Text)
        sw2.Write("PREDATOR_LV = ")
        sw2.WriteLine(predator_lv.Text)
        sw2.Write("NO_SKILL_LV = ")
        sw2.WriteLine(no_skill_lv.Text)
        sw2.Write("ATK_RANGE = ")
        sw2.WriteLine(atk_range.Text)
        sw2.Write("SKL_RANGE = ")
        sw2.WriteLine(skl_range.Text)
        sw2.Write("MAAI_SWITCH = ")
        sw2.WriteLine(maai_SW)
        sw2.Write("MAAI_RANGE = ")
        sw2.WriteLine(maai_range.Text)
        sw2.Write("OPTION_MODE = ")
        sw2.WriteLine(option_mode)
        sw2.Write("STUCK_CHECK = ")
        sw2.WriteLine(stuck_check)
        sw2.Write("NO_SIDE_ATK = ")
        sw2.WriteLine(no_side_atk)
        sw2.Write("NEAR_PC = ")
        sw2.WriteLine(near_pc)
        sw2.Write("NEAR_PC_RANGE = ")
        sw2.WriteLine(near_pc_range.Text)
        sw2.Write("ATK_PC_TO_MOB = ")
        sw2.WriteLine(atk_pc_to_mob)
        sw2.Write("ATK_MOB_TO_PC = ")
        sw2.WriteLine(atk_mob_to_pc)
        sw2.Write("AS_SWITCH = ")
        sw2.WriteLine(as_switch)
        sw2.Write("FIRST_SKILL = ")
        sw2.WriteLine(first_skill)
        sw2.Write("SKILL_ON_ATTACK = ")
        sw2.WriteLine(skill_on_attack)
        sw2.Write("SKILL_SP = ")
        sw2.WriteLine(skill_sp.Text)
        sw2.Write("AS_TYPE = ")
        sw2.WriteLine(as_type)
        sw2.Write("AUTO_SKILL_LV = ")
        sw2.WriteLine(auto_skill_lv.Text)
        sw2.Write("SKILL_DELAY = ")
        sw2.WriteLine(skill_delay.Text)
        sw2.Write("BOOST_HP = ")
        sw2.WriteLine(boost_hp.Text)
        sw2.Write("SKILL_PER_100 = ")
        sw2.WriteLine(skill_per_100.Text)
        sw2.Write("SKILL_PER_80 = ")
        sw2.WriteLine(skill_per_80.Text)
        sw2.Write("SKILL_PER_60 = ")
        sw2.WriteLine(skill_per_60.Text)
        sw2.Write("SKILL_PER_40 = ")
        sw2.WriteLine(skill_per_40.Text)
        sw2.Write("SKILL_PER_20 = ")
        sw2.WriteLine(skill_per_20.Text)
        sw2.Write("FIRST_SKILL_PER = ")
        sw2.WriteLine(first_skill_per.Text)

        ' The values follow the same order as config.ini from here to the end.
        sw2.Write("APP_SWITCH = ")
        sw2.WriteLine(app_switch)
        sw2.Write("APP_HP = ")
        sw2.WriteLine(app_hp.Text)
        sw2.Write("APP_TYPE = ")
        sw2.WriteLine(app_type)
        sw2.Write("APP_LV = ")
        sw2.WriteLine(app_lv.Text)
        sw2.Write("APP_DELAY = ")
        sw2.WriteLine(app_delay.Text)
        sw2.Write("APP_SAFETY = ")
        sw2.WriteLine(app_safety)
        sw2.Write("APP_STOP_COUNT = ")
        sw2.WriteLine(app_stop_count.Text)

        sw2.Write("ROUND_TYPE = ")
        sw2.WriteLine(round_type)
        sw2.Write("ROUND_AREA = ")
        sw2.WriteLine(round_area.Text)
        sw2.Write("ROUND_DIREC = ")
        sw2.WriteLine(round_direc)
        sw2.Write("DEGREE_INCLEMENT = ")
        sw2.WriteLine(degree_inclement.Text)
        sw2.Write("START_TIME = ")
        sw2.WriteLine(start_time.Text)
        sw2.Write("ROUND_SPEED = ")
        sw2.WriteLine(round_speed.Text)
        sw2.Write("HOMUNTALK = ")
        sw2.WriteLine(homuntalk)
        sw2.Write("RANDOM_MSG = ")
        sw2.WriteLine(random_msg)
        sw2.Write("MSG_TIME = ")
        sw2.WriteLine(msg_time.Text)
        sw2.Write("AUTO_FRIEND_LOAD = ")
        sw2.WriteLine(auto_friend_load)
        sw2.Write("SIDEATK_LV = ")
        sw2.WriteLine(sideatk_lv)
        sw2.Write("HATEFUL_LV = ")
        sw2.WriteLine(hateful_lv.Text)
        sw2.Write("NO_SKILL_MDEF1 = ")
        sw2.WriteLine(no_skill_mdef1.Text)
        sw2.Write("NO_SKILL_MDEF2 = ")
        sw2.WriteLine(no_skill_mdef2.Text)
        sw2.Write("NO_SKILL_HOLY = ")
        sw2.WriteLine(no_skill_holy.Text)
        sw2.Write("NO_SKILL_DARK = ")
        sw2.WriteLine(no_skill_Dark.Text)
        ' Closing here flushes setting.lua before the message appears.
        sw2.Close()

        ' The message box is modal, so new.dat is written only after the user dismisses it.
        MessageBox.Show("設定を変更しました")
        ' new.dat is rewritten on every save with the single line NEW, and the Using block closes
        ' it even if the write throws.
        Using sw3 As New System.IO.StreamWriter("new.dat")

            sw3.WriteLine("NEW")
        End Using

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shell starts the program and returns at once without waiting for it. The process ID it
        ' returns is discarded, and NormalFocus opens the window at normal size with focus.
        Shell("homuntalk.exe", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Creates friend.ini or overwrites it. Because WriteLine("") writes a line terminator, the
        ' file is left holding one empty line rather than zero bytes.
        Dim sw As New System.IO.StreamWriter("friend.ini")
        sw.WriteLine("")
        sw.Close()

        ' The confirmation appears only after friend.ini has been closed.
        MessageBox.Show("友達リストを初期化しました")
    End Sub

End Class
