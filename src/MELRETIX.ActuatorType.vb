Partial Public Class MELRETIX

    ''' <summary>
    ''' Shows on the form the actuator model matching the board version in txt_rx(100) and the
    ''' jumper code in lj_state, then calls Check500. Each matched case rewrites lbl_type and all
    ''' five fields jp0 to jp4 and sets their colour. A value that matches no case leaves every
    ''' label exactly as the previous call left it.
    ''' </summary>
    Private Sub antriebstyp_anzeigen()
        ' The field is assigned here on every call, just before the If below reads it, so the test
        ' sees True whatever value the field held when the method was entered. The field still
        ' holds True after the method returns, so any other member of the class that reads it
        ' afterwards sees True as well.
        NeueJumperAuswertung = True
        ' This branch reads board version 1 with jumper codes 0 to 15. Board version 2 uses the
        ' code sets 100 to 115, 200 to 215 and 500 to 509.
        If NeueJumperAuswertung = True Then
            ' Cleared before any lookup, so a quarter-turn result from an earlier call does not
            ' survive. Only the quarter-turn cases below set it back to True. An unreadable board
            ' version or an unmatched code therefore always ends with Q_Antrieb False.
            Q_Antrieb = False
            ' Val returns 0 for empty or non-numeric text. A missing board version therefore
            ' matches neither 1 nor 2, and the form keeps its old texts.
            If Val(txt_rx(100).Text) = 1 Then
                ' There is no Case Else. A code outside 0 to 15 changes no text and no colour
                ' here.
                Select Case lj_state
                    ' Select Case compares lj_state with each Case value in turn and runs the
                    ' first one that is equal. No value appears twice in this Select, so
                    ' reordering the cases would not change which texts are shown. Code 0 is
                    ' itself a defined type, so a jumper reading of zero shows a model, not the
                    ' marker.
                    Case 0
                        ' In this block, codes 0 to 2 are the SE variants and codes 4 to 6 repeat
                        ' the same three models as SR. Codes 3 and 7 sit at the matching places
                        ' and are undefined.
                        lbl_type.Text = "MELRETIX402 SE"
                        ' Only jp0 is translated. The comparison is an exact string match, so a
                        ' language value other than these two leaves jp0 with its previous text.
                        If language = "english" Then
                            ' jp0 gets "Yes" or "Ja" in every case whose jp1 shows a variant
                            ' letter or a turning direction. It gets "No" or "Nein" in every case
                            ' whose jp1 shows "---". When a case is edited, these two fields have
                            ' to be kept in step.
                            jp0.Text = "Yes"
                        End If

                        ' This is a separate If, not ElseIf. The two strings differ, so at most
                        ' one of the two writes to jp0 runs in one call, and swapping the order of
                        ' the two tests changes nothing.
                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        ' The variant letters, force, motor make and speed are the same text in
                        ' both languages.
                        jp1.Text = "SE"
                        ' jp2 holds the force in kN for the linear types. The quarter-turn cases
                        ' use it for torque in Nm.
                        jp2.Text = "2kN"
                        ' The motor text follows no rule of force or speed in this table. Codes 0,
                        ' 2, 4, 6 and 8 show the text set here, and codes 1, 5 and 9 show the
                        ' other one. The value therefore has to be checked case by case, not
                        ' inferred from the neighbouring fields.
                        jp3.Text = "Nidec"
                        ' The speed is fixed text with a decimal comma, not a formatted number. It
                        ' reads "0,3mm/s" under either language setting.
                        jp4.Text = "0,3mm/s"

                        ' All five colours are reset on every defined case because the undefined
                        ' cases paint them red. Without this reset, red would carry over from an
                        ' earlier reading.
                        jp0.ForeColor = Color.Black
                        ' lbl_type's colour is never set in this method. For an undefined code
                        ' only the five jp fields turn red, and the marker in lbl_type keeps its
                        ' current colour. A field added to this row would need a Black line in
                        ' every defined case and a Red line in every undefined case, or it would
                        ' keep the colour of an earlier reading.
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        ' After this fifth reset every jp field is black, whatever case ran
                        ' before. Unlike the jp0 text, the colour lines do not depend on the
                        ' language tests, so the reset happens even when language matches neither
                        ' tested value.
                        jp4.ForeColor = Color.Black


                    ' Codes 0 and 1 share the SE letter and the 2kN force, so on the form they
                    ' differ only in lbl_type, jp3 and jp4. Anything that reads just jp1 and jp2
                    ' cannot tell these two readings apart.
                    Case 1
                        ' Same force as MELRETIX402 SE (code 0). The motor make and speed differ:
                        ' Shinano at 0,9mm/s instead of Nidec at 0,3mm/s.
                        lbl_type.Text = "MELRETIX402.1 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        ' 0,9mm/s is three times 0,3mm/s. A 6 mm travel takes 6 / 0,9 ≈ 6.7 s
                        ' here, against 6 / 0,3 = 20 s for code 0.
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Code 2, its SR mirror code 6 and code 8 are the three codes in this table
                    ' that show 1kN. Codes 0, 1, 4, 5 and 9 show 2kN.
                    Case 2
                        ' The 1kN counterpart of code 0, with the same motor make and speed.
                        lbl_type.Text = "MELRETIX401 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        ' The force is half that of code 0, with the same speed and motor text. On
                        ' the form this type therefore differs from code 0 only in lbl_type and
                        ' jp2.
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Counting up from 0, code 3 is the first undefined value. The red set below
                    ' stays on jp0 to jp4 until a later call reaches a defined case, because the
                    ' paths that match no case set no colour at all.
                    Case 3
                        ' The type is blanked first, so it is empty rather than still naming the
                        ' previous model when the language is neither "english" nor "deutsch". The
                        ' jp fields have no such blanking and keep their old texts in that case.
                        lbl_type.Text = ""
                        ' The type label is overwritten with the same marker text as the five
                        ' fields.
                        If language = "english" Then
                            ' jp0 also receives the marker. A "Yes" or "No" left over from a
                            ' defined reading therefore does not stay next to the red fields.
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        ' Red is set outside the language tests. An undefined code is marked even
                        ' when no text was written.
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                    ' Mirrors code 0 with SR in place of SE. Codes 5 and 6 mirror codes 1 and 2
                    ' the same way.
                    Case 4
                        ' Each SR code in this table is its SE code plus 4: 0 + 4 = 4, 1 + 4 = 5
                        ' and 2 + 4 = 6. The undefined SE slot 3 maps the same way to 3 + 4 = 7,
                        ' which is also undefined.
                        lbl_type.Text = "MELRETIX402 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        ' jp1 is the only jp field whose text differs between codes 0 and 4. jp0,
                        ' jp2, jp3, jp4 and all five colours come out the same.
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        ' The speed matches code 0. In this table no SR code differs in speed from
                        ' its SE code: 4 and 0 both run at 0,3, 5 and 1 both at 0,9, and 6 and 2
                        ' both at 0,3mm/s.
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 5
                        ' Code 5 gives the same jp0, jp2, jp3 and jp4 as code 1. Only lbl_type and
                        ' the SR letter in jp1 differ.
                        lbl_type.Text = "MELRETIX402.1 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 6
                        ' Code 6 matches code 2 in force, motor text and speed. For both codes jp2
                        ' and jp4 read 1kN and 0,3mm/s.
                        lbl_type.Text = "MELRETIX401 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Undefined, at the same place in the SR group as code 3 in the SE group.
                    Case 7
                        ' Every undefined case in this method repeats the same block of lines.
                        ' There are 8 such codes in this table, 10 in the board version 2 table
                        ' below and 13 more in the Else branch, 31 in all. A change to the marker
                        ' text or to the red colour has to be made in each of them.
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' Types with jp0 "No" get "---" in jp1, since no SE or SR variant is shown for
                    ' them.
                    Case 8
                        ' Board version 1 reports this type with a Nidec motor. Codes 108 and 208
                        ' on board version 2 report it with Shinano.
                        lbl_type.Text = "MELRETIX-M401"
                        ' "No" or "Nein" here goes with the fixed "---" in jp1. Neither the dash
                        ' text nor the force, motor and speed texts depend on the language value.
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        ' The "---" text is written without a language test, as are SE, SR, CW and
                        ' CCW. In every defined case jp1 reads the same under either language
                        ' setting.
                        jp1.Text = "---"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        ' 1,2mm/s is four times the 0,3mm/s of code 0, at half its force: 1kN
                        ' against 2kN. A 12 mm travel takes 10 s here and 40 s with code 0.
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 9
                        ' Same speed as MELRETIX-M401 (code 8) but with 2kN and a Shinano motor.
                        lbl_type.Text = "MELRETIX-M402"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        ' Among the 2kN types of this table, codes 0 and 4 run at 0,3mm/s and
                        ' codes 1 and 5 at 0,9mm/s. Code 9, at 1,2mm/s, is therefore the fastest
                        ' of them.
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Codes 10 to 15 are all undefined on board version 1, so the highest defined
                    ' code here is 9.
                    Case 10
                        ' An undefined code leaves Q_Antrieb at the False written at the start of
                        ' this branch. Check500 therefore sees the same flag value for a marker
                        ' reading as for a linear type.
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' Codes 11 to 15 run the same lines as code 10. None of them reads lj_state
                    ' again, and none differs from the others in any text or colour.
                    Case 11
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 12
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 13
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 14
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' 15 is the last code of this table. With board version 1, a reading from the
                    ' board version 2 ranges, such as 100 or 500, also reaches no case here. A
                    ' version mismatch therefore leaves the previous type on the form instead of
                    ' showing the marker.
                    Case 15
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                End Select


            End If
            ' This is a separate If, not ElseIf. With value 1 the test below is simply false, so
            ' at most one of the two blocks writes the labels.
            If Val(txt_rx(100).Text) = 2 Then
                ' Codes 0 to 15 have no case in this Select. With board version 2, a jumper code
                ' in that range leaves all labels unchanged.
                Select Case lj_state
                    ' Codes 100 to 103 are SE and 104 to 107 are SR, in the same model order:
                    ' 402.2, 402.1, 401, 402. Codes 108 to 110 are the types without SE or SR.
                    Case 100
                        ' Codes 100 to 110 show the same model data as codes 200 to 210, with " /
                        ' Ex" appended to the type name. A change to one code should be made to
                        ' its pair as well.
                        lbl_type.Text = "MELRETIX402.2 SE / Ex"
                        ' The Ex group orders its SE types by data: 100 runs at 2,0mm/s, 101 at
                        ' 0,9mm/s, 102 at 0,3mm/s with 1kN and 103 at 0,3mm/s with 2kN. The SR
                        ' codes 104 to 107 repeat that order.
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        ' jp1 reads SE for codes 100 to 103 and 200 to 203, and SR for 104 to 107
                        ' and 204 to 207. Within each hundred, the letter depends on whether the
                        ' last digit is below 4.
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        ' The 402.2 types are the only SE and SR models at 2,0mm/s. The 402.1
                        ' types run at 0,9 and the 402 and 401 types at 0,3.
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 101
                        ' Codes 101 and 102 show exactly the jp texts of board version 1 codes 1
                        ' and 2. Between those readings, the " / Ex" suffix on lbl_type is the
                        ' only visible difference.
                        lbl_type.Text = "MELRETIX402.1 SE / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 102
                        lbl_type.Text = "MELRETIX401 SE / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 103
                        ' MELRETIX402 sits last in this group, after 402.2, 402.1 and 401, while in the
                        ' board version 1 table it comes first at code 0.
                        lbl_type.Text = "MELRETIX402 SE / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 104
                        ' Each SR code from 104 to 107 is its SE code plus 4, the same step as in
                        ' the board version 1 table: 100 + 4 = 104 and 103 + 4 = 107.
                        lbl_type.Text = "MELRETIX402.2 SR / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        ' 2,0mm/s is about 6.7 times 0,3mm/s. A 10 mm travel takes 10 / 2,0 = 5 s
                        ' here, against 10 / 0,3 ≈ 33 s for code 107.
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 105
                        ' The jp texts are the same as for board version 1 code 5 and for code
                        ' 205.
                        lbl_type.Text = "MELRETIX402.1 SR / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 106
                        ' The jp texts are the same as for board version 1 code 6 and for code
                        ' 206. This code and code 102 are the two 1kN types with a variant letter
                        ' in the Ex group. Codes 100, 101, 103, 104, 105 and 107 show 2kN.
                        lbl_type.Text = "MELRETIX401 SR / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 107
                        ' Code 107 shows what board version 1 code 4 shows, plus the suffix. The
                        ' same type therefore moves from 4 to 107, not to 104, because 104 here
                        ' names the 2,0mm/s SR type.
                        lbl_type.Text = "MELRETIX402 SR / Ex"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 108
                        ' jp0 shows "No" and jp1 "---", as for the other types without SE or SR.
                        lbl_type.Text = "MELRETIX-M401 / Ex"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "1kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 109
                        ' Apart from the suffix, code 109 shows what board version 1 code 9 shows.
                        ' Both read 2kN at 1,2mm/s with the same motor text.
                        lbl_type.Text = "MELRETIX-M402 / Ex"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' MELRETIX-M405 exists only on board version 2. It is the one linear type with 5kN
                    ' and 1,1mm/s.
                    Case 110
                        lbl_type.Text = "MELRETIX-M405 / Ex"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        ' 5kN is 2.5 times the 2kN of code 109, at 1,1mm/s against 1,2mm/s.
                        jp2.Text = "5kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,1mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Codes 111 to 115 are undefined. They are marked red like the undefined board
                    ' version 1 codes.
                    Case 111
                        ' The undefined block starts right after 110, the highest defined code of
                        ' this group. For board version 1 the matching block starts at 10.
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 112
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 113
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 114
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' 115 is the last code of the Ex group. Codes 116 to 199 have no case, so
                    ' every label keeps its previous text and colour, while Q_Antrieb stays False
                    ' from the reset at the start of the branch.
                    Case 115
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' Same data as code 100 without the " / Ex" suffix. Codes 201 to 210 pair with
                    ' 101 to 110 in the same way.
                    Case 200
                        ' Subtracting 100 from a code in 200 to 215 gives its Ex pair. For
                        ' example, 207 − 100 = 107, and both show the SR type with 2kN at 0,3mm/s.
                        lbl_type.Text = "MELRETIX402.2 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 201
                        ' The jp texts and lbl_type are the same as for board version 1 code 1. A
                        ' reading of 1 on board version 1 and a reading of 201 on board version 2
                        ' therefore look the same on the form.
                        lbl_type.Text = "MELRETIX402.1 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 202
                        ' Code 202 gives exactly the labels of board version 1 code 2, with no
                        ' suffix to tell them apart.
                        lbl_type.Text = "MELRETIX401 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 203
                        ' Same type as board version 1 code 0, here reached through code 203.
                        lbl_type.Text = "MELRETIX402 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 204
                        ' 204 and its Ex pair 104 are the SR types at 2,0mm/s. In the 200 group
                        ' only 200 and 204 run at that speed.
                        lbl_type.Text = "MELRETIX402.2 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 205
                        ' The labels are the same as for board version 1 code 5.
                        lbl_type.Text = "MELRETIX402.1 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 206
                        ' The labels are the same as for board version 1 code 6.
                        lbl_type.Text = "MELRETIX401 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 207
                        ' The labels are the same as for board version 1 code 4, reached here
                        ' through code 207 instead of 204.
                        lbl_type.Text = "MELRETIX402 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Shinano, as in its Ex pair at code 108.
                    Case 208
                        lbl_type.Text = "MELRETIX-M401"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "1kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 209
                        ' The labels are the same as for board version 1 code 9. 209 and 109
                        ' differ only in the suffix.
                        lbl_type.Text = "MELRETIX-M402"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Pair of code 110, with the same 5kN and 1,1mm/s.
                    Case 210
                        lbl_type.Text = "MELRETIX-M405"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        ' 5kN appears only here, in code 110 and in code 10 of the board version 2
                        ' table in the Else branch. Every other linear type in this method shows
                        ' 1kN or 2kN.
                        jp2.Text = "5kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,1mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Codes 211 to 215 are undefined, matching the undefined codes 111 to 115.
                    Case 211
                        ' Codes 216 to 499 and any code above 509 have no case and leave the
                        ' labels as they were. Q_Antrieb stays False from the reset at the start
                        ' of the branch.
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 212
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 213
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 214
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 215
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' The quarter-turn types reuse the same five fields with other meanings. jp1
                    ' is the turning direction CW or CCW, jp2 the torque in Nm, and jp4 the time
                    ' for a 90° turn. For example, 30s/90° is 90 / 30 = 3° per second.
                    Case 500
                        lbl_type.Text = "MELRETIX-Q80 CW"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        ' jp1 here holds a direction, not a variant letter. It reads CW for codes
                        ' 500, 502, 508 and 509, and CCW for 501 and 503.
                        jp1.Text = "CW"
                        ' The torque texts have a space before the unit, as in "80 Nm". The force
                        ' texts of the linear types do not, as in "2kN", so the two kinds of jp2
                        ' text differ in format as well as unit.
                        jp2.Text = "80 Nm"
                        jp3.Text = "Shinano"
                        ' The quarter-turn types use three times per 90°: 16, 25 and 30 seconds.
                        ' At 30s/90°, codes 500 and 501 have the slowest quarter turn.
                        jp4.Text = "30s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        ' Set only after all labels are written. Nothing later in this method
                        ' clears it, so it is still True when Check500 is called at the end. Only
                        ' codes 500 to 503, 508 and 509 set it.
                        Q_Antrieb = True

                    ' Same data as code 500 except for the direction, CCW.
                    Case 501
                        lbl_type.Text = "MELRETIX-Q80 CCW"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "CCW"
                        jp2.Text = "80 Nm"
                        jp3.Text = "Shinano"
                        jp4.Text = "30s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        ' The CW and CCW variants both set the flag. The direction shows only in
                        ' lbl_type and jp1 and does not change Q_Antrieb.
                        Q_Antrieb = True

                    Case 502
                        ' 25s/90° is 90 / 25 = 3.6° per second, faster than the 80 Nm type at 3°
                        ' per second.
                        lbl_type.Text = "MELRETIX-Q50 CW"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "CW"
                        ' 50 Nm is 80 Nm × 0.625. Compared with code 500, this type gives up 30 Nm
                        ' of torque and saves 5 s per quarter turn: 25 s against 30 s.
                        jp2.Text = "50 Nm"
                        jp3.Text = "Shinano"
                        jp4.Text = "25s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        Q_Antrieb = True

                    Case 503
                        ' Same data as code 502 except for the direction, CCW.
                        lbl_type.Text = "MELRETIX-Q50 CCW"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "CCW"
                        jp2.Text = "50 Nm"
                        jp3.Text = "Shinano"
                        jp4.Text = "25s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        Q_Antrieb = True

                    Case 508
                        ' No CCW case exists for this type; jp1 is always "CW". 16s/90° is 90 / 16
                        ' = 5.625° per second.
                        lbl_type.Text = "MELRETIX-Q-M80"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "CW"
                        jp2.Text = "80 Nm"
                        jp3.Text = "Shinano"
                        ' 30 / 16 ≈ 1.9, so a quarter turn here takes about half as long as with
                        ' code 500, at the same 80 Nm.
                        jp4.Text = "16s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        Q_Antrieb = True

                    Case 509
                        ' Same time per 90° as MELRETIX-Q-M80 (code 508) but with 50 Nm. It is also
                        ' always CW.
                        lbl_type.Text = "MELRETIX-Q-M50"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "CW"
                        jp2.Text = "50 Nm"
                        jp3.Text = "Shinano"
                        ' At 16 s, code 509 is the fastest 50 Nm type. Codes 502 and 503 need 25
                        ' s, which is 9 s more per 90°.
                        jp4.Text = "16s/90°"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black
                        Q_Antrieb = True

                    ' Codes 504 to 507 each have a Case with no statements. They end the Select
                    ' without writing any text or colour, so the form keeps the previous reading,
                    ' and Q_Antrieb keeps the False set at the start of the branch.
                    Case 504

                    Case 505

                    Case 506

                    Case 507


                End Select
            End If
        Else
            ' This branch does not assign Q_Antrieb, so Check500 gets the value the flag had when
            ' the method was entered. Val reads only a leading number: " 1" gives 1, "1,5" gives 1
            ' because Val stops at the comma, and "2x" gives 2.
            If Val(txt_rx(100).Text) = 1 Then
                ' This board version 1 table matches the one in the first branch code for code, in
                ' texts and in colours. A change made to one table is not seen by the other.
                Select Case lj_state
                    ' Code 0 here writes the same six texts and five colours as code 0 in the
                    ' first branch.
                    Case 0
                        lbl_type.Text = "MELRETIX402 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"

                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    Case 1
                        lbl_type.Text = "MELRETIX402.1 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 2
                        lbl_type.Text = "MELRETIX401 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' As in the first branch, code 3 is undefined here and uses the same marker
                    ' block.
                    Case 3
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                    ' Code 4 is again code 0 with SR in jp1, following the same plus-4 step.
                    Case 4
                        lbl_type.Text = "MELRETIX402 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 5
                        lbl_type.Text = "MELRETIX402.1 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 6
                        lbl_type.Text = "MELRETIX401 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 7
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' The motor text is the same as for code 8 in the first branch, not the one
                    ' used by codes 108 and 208.
                    Case 8
                        lbl_type.Text = "MELRETIX-M401"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' In this table too, code 9 is the highest defined code for board version 1.
                    Case 9
                        lbl_type.Text = "MELRETIX-M402"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Codes 10 to 15 show the marker for board version 1 here, while the board
                    ' version 2 table below defines code 10.
                    Case 10
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 11
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 12
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 13
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 14
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    ' With board version 1, a reading such as 100 or 203 reaches no case here
                    ' either, and the labels stay as they were.
                    Case 15
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                End Select


            End If
            ' With board version 2, this table maps codes 0 to 15, not the 100, 200 and 500
            ' ranges. Code n shows what code 200 + n shows in the first branch. For example, code
            ' 3 shows the same as 203, and code 11 shows the marker like 211.
            If Val(txt_rx(100).Text) = 2 Then
                ' No case here covers 100 or above. In this branch a quarter-turn code from 500 to
                ' 509 therefore leaves all labels unchanged and sets no flag.
                Select Case lj_state
                    ' Code 0 names a different type here than for board version 1 above: 2,0mm/s
                    ' with the other motor text here, 0,3mm/s there. The board version text
                    ' decides what the same jumper code means.
                    Case 0
                        lbl_type.Text = "MELRETIX402.2 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' For code 1 both board versions show the same type and texts. The same holds
                    ' for codes 2, 5, 6 and 9, while codes 0, 3, 4, 7, 8 and 10 differ between the
                    ' two tables.
                    Case 1
                        lbl_type.Text = "MELRETIX402.1 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 2
                        lbl_type.Text = "MELRETIX401 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Code 3 is defined for board version 2 but shows the red marker for board
                    ' version 1.
                    Case 3
                        lbl_type.Text = "MELRETIX402 SE"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SE"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' The SR codes again follow from the SE codes by adding 4: 0 + 4 = 4 and 3 + 4
                    ' = 7.
                    Case 4
                        lbl_type.Text = "MELRETIX402.2 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "2,0mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    Case 5
                        lbl_type.Text = "MELRETIX402.1 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "0,9mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    Case 6
                        lbl_type.Text = "MELRETIX401 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "1kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' Like code 3, code 7 is defined here but undefined for board version 1.
                    Case 7
                        lbl_type.Text = "MELRETIX402 SR"
                        If language = "english" Then
                            jp0.Text = "Yes"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Ja"
                        End If
                        jp1.Text = "SR"
                        jp2.Text = "2kN"
                        jp3.Text = "Nidec"
                        jp4.Text = "0,3mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' lbl_type is the same as for board version 1 code 8 in the table above; only
                    ' jp3 differs.
                    Case 8
                        lbl_type.Text = "MELRETIX-M401"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "1kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' Code 9 is one of the codes that both board versions show the same way.
                    Case 9
                        lbl_type.Text = "MELRETIX-M402"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "2kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,2mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black


                    ' Code 10 is the 5kN type here, while for board version 1 code 10 shows the
                    ' marker. The first undefined code in this table is 11.
                    Case 10
                        lbl_type.Text = "MELRETIX-M405"
                        If language = "english" Then
                            jp0.Text = "No"
                        End If

                        If language = "deutsch" Then
                            jp0.Text = "Nein"
                        End If
                        jp1.Text = "---"
                        jp2.Text = "5kN"
                        jp3.Text = "Shinano"
                        jp4.Text = "1,1mm/s"
                        jp0.ForeColor = Color.Black
                        jp1.ForeColor = Color.Black
                        jp2.ForeColor = Color.Black
                        jp3.ForeColor = Color.Black
                        jp4.ForeColor = Color.Black

                    ' Codes 11 to 15 use the same marker block as codes 211 to 215 in the first
                    ' branch.
                    Case 11
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                    Case 12
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                    Case 13
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red


                    Case 14
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                    Case 15
                        lbl_type.Text = ""
                        If language = "english" Then
                            jp0.Text = "not defined"
                            jp1.Text = "not defined"
                            jp2.Text = "not defined"
                            jp3.Text = "not defined"
                            jp4.Text = "not defined"
                            lbl_type.Text = "not defined"
                        End If
                        If language = "deutsch" Then
                            jp0.Text = "nicht definiert"
                            jp1.Text = "nicht definiert"
                            jp2.Text = "nicht definiert"
                            jp3.Text = "nicht definiert"
                            jp4.Text = "nicht definiert"
                            lbl_type.Text = "nicht definiert"
                        End If
                        jp0.ForeColor = Color.Red
                        jp1.ForeColor = Color.Red
                        jp2.ForeColor = Color.Red
                        jp3.ForeColor = Color.Red
                        jp4.ForeColor = Color.Red

                End Select
            End If
        End If

        ' Called on every run, even when no case matched, and only after Q_Antrieb has its final
        ' value for this reading.
        Check500()
    End Sub


End Class
