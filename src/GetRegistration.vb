''' <summary>
''' Checks the registration key stored in the application settings against a fixed list built in
''' code, and returns a message describing the result. Each list entry is a "key,description"
''' string. The stored value and each entry's key are both compared with spaces removed and in upper
''' case. A match yields the description, the stored text, or a licence message built from digits
''' inside the key. If nothing matches, the saved key is cleared so later calls report no
''' registration.
''' </summary>
Module GetRegistration

    ''' <summary>
    ''' Rebuilds the list on every call, then scans it from the top and returns at the first match.
    ''' Only a scan that finds no match changes any state, by writing the settings.
    ''' </summary>
    Public Function GetRegistrationCode() As String

        ' Holds plain strings in insertion order, so matching always meets earlier entries first.
        Dim RegList As ArrayList = New ArrayList

        ' The part before the comma is matched like any key, after spaces are stripped and letters
        ' upper-cased. The text after the comma is non-empty, so a match returns that text
        ' unchanged.
        RegList.Add("Alan Pemberton,Registered to Alan Pemberton")
        'Not Allocated
        RegList.Add("raywinterbone001,")
        'Not Allocated
        RegList.Add("raywinterbone002,")
        'Not Allocated
        RegList.Add("raywinterbone003,")
        '4taqz32pi9ip0099
        RegList.Add("4taqz32pi9ip0099,")
        '5taqz32pi9ip0003
        RegList.Add("5taqz32pi9ip0003,")
        'xzfisqhwivxx0003
        RegList.Add("xzfisqhwivxx0003,")
        '5oxdfuhyr0k20003
        RegList.Add("5oxdfuhyr0k20003,")
        'yd302pj8wp8j0003
        RegList.Add("yd302pj8wp8j0003,")
        '7ozugpoe6bqt0003
        RegList.Add("7ozugpoe6bqt0003,")
        'qzvvjs8ekb0q0003
        RegList.Add("qzvvjs8ekb0q0003,")
        '4cbj80bgsqss0003
        RegList.Add("4cbj80bgsqss0003,")
        'oiytjzpcm5d40003
        RegList.Add("oiytjzpcm5d40003,")
        'edc5bmor8r4k0003
        RegList.Add("edc5bmor8r4k0003,")
        'cspeax9crp830003
        RegList.Add("cspeax9crp830003,")
        'zuss04on2amc0003
        RegList.Add("zuss04on2amc0003,")
        'epiaq9qzsvdh0003
        RegList.Add("epiaq9qzsvdh0003,")
        'tox9gppqe5950003
        RegList.Add("tox9gppqe5950003,")
        'yo9shjg8yrzc0003
        RegList.Add("yo9shjg8yrzc0003,")
        '8khtetvx8pdr0003
        RegList.Add("8khtetvx8pdr0003,")
        'x83874nvb9um0003
        RegList.Add("x83874nvb9um0003,")
        'wy4apq8rc0p30003
        RegList.Add("wy4apq8rc0p30003,")
        'vmmsx9hxqwuk0003
        RegList.Add("vmmsx9hxqwuk0003,")
        '9f8a8nz9jvrp0003
        RegList.Add("9f8a8nz9jvrp0003,")
        '63q20nvwbppp0003
        RegList.Add("63q20nvwbppp0003,")
        'qz08rgr3t42a0003
        RegList.Add("qz08rgr3t42a0003,")
        'somqvuhdsigb0003  11/10/2004
        RegList.Add("somqvuhdsigb0003,")
        '88mhss97rdtv0003
        RegList.Add("88mhss97rdtv0003,")
        'a3y4sgfipfs80003 26/05/2005
        RegList.Add("a3y4sgfipfs80003,")
        'gr9req44f9nk0003
        RegList.Add("gr9req44f9nk0003,")
        'bphg4bea80ex0003
        RegList.Add("bphg4bea80ex0003,")
        'jh8zy7e32c5w0003
        RegList.Add("jh8zy7e32c5w0003,")
        'jw6puev2hpd40003
        RegList.Add("jw6puev2hpd40003,")
        '0m8gj3huhux50003
        RegList.Add("0m8gj3huhux50003,")
        'hxxzseon0woq0003
        RegList.Add("hxxzseon0woq0003,")
        'ss32asfux67k0003
        RegList.Add("ss32asfux67k0003,")
        's90cu9kvjisp0003
        RegList.Add("s90cu9kvjisp0003,")
        'vnacq4xtvvp00003
        RegList.Add("vnacq4xtvvp00003,")
        'ciyzjsrr5oa70003
        RegList.Add("ciyzjsrr5oa70003,")
        'z04jbzzqq4ua0003
        RegList.Add("z04jbzzqq4ua0003,")
        '8tzceviq4ms80003
        RegList.Add("8tzceviq4ms80003,")
        'zgn2kkerszn50003
        RegList.Add("zgn2kkerszn50003,")
        'jgs3zbwat23k0003
        RegList.Add("jgs3zbwat23k0003,")
        's64facxs3f600003
        RegList.Add("s64facxs3f600003,")
        'vj8i8qaaozkx0003
        RegList.Add("vj8i8qaaozkx0003,")
        'uxwyej957xix0003
        RegList.Add("uxwyej957xix0003,")
        'jbx4qzmdm7xa0003
        RegList.Add("jbx4qzmdm7xa0003,")
        'mz3fg2nk34sf0003
        RegList.Add("mz3fg2nk34sf0003,")
        'trmbrezu2n8g0003
        RegList.Add("trmbrezu2n8g0003,")
        'uyjsrvvd4sac0003
        RegList.Add("uyjsrvvd4sac0003,")
        'g3cspvesmf200003
        RegList.Add("g3cspvesmf200003,")
        'qxwbsjsyisok0003
        RegList.Add("qxwbsjsyisok0003,")
        'oh2heuqsxj8m0003
        RegList.Add("oh2heuqsxj8m0003,")
        ' Entries with nothing after the comma take the branch that builds the message from
        ' Substring(13, 3). That branch needs a key of at least 16 characters, or Substring
        ' throws.
        RegList.Add("sdgrotb5xh2v0003,")
        'i2hw97udkevx0003
        RegList.Add("i2hw97udkevx0003,")
        'h3ebfzirkokv0003
        RegList.Add("h3ebfzirkokv0003,")
        'rrypm78zos6y0003
        RegList.Add("rrypm78zos6y0003,")
        'dxjjaa733bcs0003
        RegList.Add("dxjjaa733bcs0003,")
        'i5inwzsbne5a0003
        RegList.Add("i5inwzsbne5a0003,")
        'aovq9qsja6ps0003
        RegList.Add("aovq9qsja6ps0003,")
        'e9itee4bhess0003
        RegList.Add("e9itee4bhess0003,")
        'txc2h5g8i3tj0003
        RegList.Add("txc2h5g8i3tj0003,")
        '4shemqnku3ic0003
        RegList.Add("4shemqnku3ic0003,")
        ' Each added string must contain a comma, because the loop reads CheckKey(1) with no
        ' bounds check.
        RegList.Add("tp5cse5vcv8f0003,")
        RegList.Add("3usog2ksin690003,")
        'ka8kwxzp8x570003
        RegList.Add("ka8kwxzp8x570003,")
        '5c4eg0ctw64p0003
        RegList.Add("5c4eg0ctw64p0003,")
        '3h7nzapuzqt50003
        RegList.Add("3h7nzapuzqt50003,")
        'rt9tdp9e3je50003
        RegList.Add("rt9tdp9e3je50003,")
        ' Where a key appears more than once, only its first occurrence can ever match, since the
        ' loop returns on the first equal key.
        RegList.Add("h76knn80oysj0003,")
        'ora24hhrnu0o0003
        RegList.Add("ora24hhrnu0o0003,")
        ' Keys are stored in lower case, but case makes no difference because both sides are
        ' upper-cased before comparing.
        RegList.Add("sxfc4ga9cv4q0003,")
        'thzjbukhb6vm0003
        RegList.Add("thzjbukhb6vm0003,")
        't5w3axdcn6ir0003
        RegList.Add("t5w3axdcn6ir0003,")
        'potk4zxi27d20003 8/8/2006
        RegList.Add("potk4zxi27d20003,")
        'q3qeph7rhsef0003
        RegList.Add("q3qeph7rhsef0003,")
        'pwmphdbwcmok0003
        RegList.Add("pwmphdbwcmok0003,")
        '05fv9585tou90003
        RegList.Add("05fv9585tou90003,")
        'hz28v3nkefma0003
        RegList.Add("hz28v3nkefma0003,")
        '8.5 version new registration key numbers below
        'qzvvjs8ekb0q0003
        RegList.Add("qzvvjs8ekb0q0003,")
        '4cbj80bgsqss0003
        RegList.Add("4cbj80bgsqss0003,")
        'oiytjzpcm5d40003
        RegList.Add("oiytjzpcm5d40003,")
        'edc5bmor8r4k0003
        RegList.Add("edc5bmor8r4k0003,")
        'cspeax9crp830003
        RegList.Add("cspeax9crp830003,")
        'zuss04on2amc0003
        RegList.Add("zuss04on2amc0003,")
        'epiaq9qzsvdh0003
        RegList.Add("epiaq9qzsvdh0003,")
        'tox9gppqe5950003
        RegList.Add("tox9gppqe5950003,")
        'yo9shjg8yrzc0003
        RegList.Add("yo9shjg8yrzc0003,")
        '8khtetvx8pdr0003
        RegList.Add("8khtetvx8pdr0003,")
        'x83874nvb9um0003
        RegList.Add("x83874nvb9um0003,")
        'wy4apq8rc0p30003
        RegList.Add("wy4apq8rc0p30003,")
        'vmmsx9hxqwuk0003
        RegList.Add("vmmsx9hxqwuk0003,")
        '9f8a8nz9jvrp0003
        RegList.Add("9f8a8nz9jvrp0003,")
        '63q20nvwbppp0003
        RegList.Add("63q20nvwbppp0003,")
        'qz08rgr3t42a0003
        RegList.Add("qz08rgr3t42a0003,")
        'somqvuhdsigb0003  11/10/2004
        RegList.Add("somqvuhdsigb0003,")
        '88mhss97rdtv0003
        RegList.Add("88mhss97rdtv0003,")
        'a3y4sgfipfs80003 26/05/2005
        RegList.Add("a3y4sgfipfs80003,")
        'gr9req44f9nk0003
        RegList.Add("gr9req44f9nk0003,")
        'bphg4bea80ex0003
        RegList.Add("bphg4bea80ex0003,")
        'jh8zy7e32c5w0003
        RegList.Add("jh8zy7e32c5w0003,")
        'jw6puev2hpd40003
        RegList.Add("jw6puev2hpd40003,")
        '0m8gj3huhux50003
        RegList.Add("0m8gj3huhux50003,")
        'hxxzseon0woq0003
        RegList.Add("hxxzseon0woq0003,")
        'ss32asfux67k0003
        RegList.Add("ss32asfux67k0003,")
        's90cu9kvjisp0003
        RegList.Add("s90cu9kvjisp0003,")
        'vnacq4xtvvp00003
        RegList.Add("vnacq4xtvvp00003,")
        'ciyzjsrr5oa70003
        RegList.Add("ciyzjsrr5oa70003,")
        'z04jbzzqq4ua0003
        RegList.Add("z04jbzzqq4ua0003,")
        '8tzceviq4ms80003
        RegList.Add("8tzceviq4ms80003,")
        'zgn2kkerszn50003
        RegList.Add("zgn2kkerszn50003,")
        'jgs3zbwat23k0003
        RegList.Add("jgs3zbwat23k0003,")
        's64facxs3f600003
        RegList.Add("s64facxs3f600003,")
        'vj8i8qaaozkx0003
        RegList.Add("vj8i8qaaozkx0003,")
        'uxwyej957xix0003
        RegList.Add("uxwyej957xix0003,")
        'jbx4qzmdm7xa0003
        RegList.Add("jbx4qzmdm7xa0003,")
        'mz3fg2nk34sf0003
        RegList.Add("mz3fg2nk34sf0003,")
        'trmbrezu2n8g0003
        RegList.Add("trmbrezu2n8g0003,")
        'uyjsrvvd4sac0003
        RegList.Add("uyjsrvvd4sac0003,")
        'g3cspvesmf200003
        RegList.Add("g3cspvesmf200003,")
        'qxwbsjsyisok0003
        RegList.Add("qxwbsjsyisok0003,")
        'oh2heuqsxj8m0003
        RegList.Add("oh2heuqsxj8m0003,")
        'sdgrotb5xh2v0003
        RegList.Add("sdgrotb5xh2v0003,")
        'i2hw97udkevx0003
        RegList.Add("i2hw97udkevx0003,")
        'h3ebfzirkokv0003
        RegList.Add("h3ebfzirkokv0003,")
        'rrypm78zos6y0003
        RegList.Add("rrypm78zos6y0003,")
        'dxjjaa733bcs0003
        RegList.Add("dxjjaa733bcs0003,")
        'i5inwzsbne5a0003
        RegList.Add("i5inwzsbne5a0003,")
        'aovq9qsja6ps0003
        RegList.Add("aovq9qsja6ps0003,")
        'e9itee4bhess0003
        RegList.Add("e9itee4bhess0003,")
        'txc2h5g8i3tj0003
        RegList.Add("txc2h5g8i3tj0003,")
        '4shemqnku3ic0003
        RegList.Add("4shemqnku3ic0003,")
        RegList.Add("tp5cse5vcv8f0003,")
        RegList.Add("3usog2ksin690003,")
        'ka8kwxzp8x570003
        RegList.Add("ka8kwxzp8x570003,")
        '5c4eg0ctw64p0003
        RegList.Add("5c4eg0ctw64p0003,")
        '3h7nzapuzqt50003
        RegList.Add("3h7nzapuzqt50003,")
        'rt9tdp9e3je50003
        RegList.Add("rt9tdp9e3je50003,")
        RegList.Add("h76knn80oysj0003,")
        'ora24hhrnu0o0003
        RegList.Add("ora24hhrnu0o0003,")
        RegList.Add("sxfc4ga9cv4q0003,")
        'thzjbukhb6vm0003
        RegList.Add("thzjbukhb6vm0003,")
        't5w3axdcn6ir0003
        RegList.Add("t5w3axdcn6ir0003,")
        'potk4zxi27d20003 8/8/2006
        RegList.Add("potk4zxi27d20003,")
        'q3qeph7rhsef0003
        RegList.Add("q3qeph7rhsef0003,")
        'pwmphdbwcmok0003
        RegList.Add("pwmphdbwcmok0003,")
        '05fv9585tou90003
        RegList.Add("05fv9585tou90003,")
        'hz28v3nkefma0003
        RegList.Add("hz28v3nkefma0003,")
        'hs60iva805d40003
        RegList.Add("hs60iva805d40003,")
        ' These keys have empty descriptions, so their result comes from the three characters at
        ' index 13 to 15.
        RegList.Add("yqq394uxx07o0003,")
        RegList.Add("b6evwdqbxr9j0003,")
        RegList.Add("j376m4bp2oux0003,")
        RegList.Add("f5usrs8egwsa0003,")
        RegList.Add("c3oh38t0583s0003,")
        RegList.Add("yehzyaysdzsp0003,")
        RegList.Add("f0sh2vveigrv0003,")
        RegList.Add("9rsrn6sdy55u0003,")
        RegList.Add("39zqmp2f7rdf0003,")
        RegList.Add("c8uhiwiaq7ps0003,")
        RegList.Add("hf50vgwbwqwv0003,")
        RegList.Add("givd0be88ye90003,")
        RegList.Add("ehoh5cxujidi0003,")
        RegList.Add("ktuxsipadmt20003,")
        RegList.Add("ekstzckttg5r0003,")
        RegList.Add("dkxoii2tvuhg0003,")
        RegList.Add("wf80hegrxs200003,")
        RegList.Add("hcck5mnsj6gq0003,")
        RegList.Add("rrbn088mxpc20003,")
        RegList.Add("zsx879wsjgzv0003,")
        RegList.Add("xygte9owjb200003,")
        RegList.Add("gc6wfbwxvd620003,")
        RegList.Add("ju55zakq3jns0003,")
        RegList.Add("rro43nbw6sd70003,")
        RegList.Add("4d5xx6ftv2460003,")
        RegList.Add("xzxi5juchzz80003,")
        RegList.Add("hqe6o8x3stbm0003,")
        RegList.Add("pspx5jxmkh0m0003,")
        RegList.Add("y9ks0xs54dvk0003,")
        RegList.Add("gtnaa2uevqmv0003,")
        RegList.Add("kt5gup5rtbd30003,")
        RegList.Add("bkmyskq9sg580003,")
        RegList.Add("yqqvco740ji80003,")
        RegList.Add("zss6ugf0dx8d0003,")
        RegList.Add("go4a6wuipn6h0003,")
        RegList.Add("wo7b2afdk5xz0003,")
        RegList.Add("m9i8qre0hf2z0003,")
        RegList.Add("9a7nezfz6s8n0003,")
        RegList.Add("ygqn9y3nyrzn0003,")
        RegList.Add("ksaz5vjmkht70003,")
        RegList.Add("0gu0q2yjvxm00003,")
        RegList.Add("3ke56cqp2z3v0003,")
        RegList.Add("q6c7f40sdw020003,")
        RegList.Add("s5nsczuo9uxj0003,")
        RegList.Add("pppmvwb2d54w0003,")
        RegList.Add("kbnxbuf735ms0003,")
        RegList.Add("hyesakku460r0003,")
        RegList.Add("rttgpp3i4oft0003,")
        RegList.Add("pbejowfjzyq50003,")
        RegList.Add("3n0h5u4fwwau0003,")
        RegList.Add("uqthu7ukxpnj0003,")
        RegList.Add("cm5jdsnopru50003,")
        RegList.Add("30gcseszk4z30003,")
        RegList.Add("z5apqm784up50003,")
        RegList.Add("pj22n8o6eeg50003,")
        RegList.Add("8kgecjbi3g690003,")
        RegList.Add("06d82n4yns5g0003,")
        RegList.Add("0sseeikrnvnp0003,")
        RegList.Add("82y445qw7hmh0003,")
        RegList.Add("ssc7qnvi0tx00003,")
        RegList.Add("ouafzmsn6hbc0003,")
        RegList.Add("sh8ttpbsj95c0003,")
        RegList.Add("vf3ovwut83k20003,")
        RegList.Add("heh54a5c5j2m0003,")

        ' A description must not contain a comma. Split would cut it there, and only the part at
        ' index 1 is returned.
        RegList.Add("Northgate Uni,Registered to the University of Northgate")

        ' Read fresh on each call, so a cleared or changed setting takes effect on the next check.
        Dim Regn As String = My.Settings.RegistrationKey

        ' An empty setting returns early and leaves the settings untouched, unlike a failed match.
        If Regn.Length = 0 Then
            Return "No Registration"
        End If

        ' Only spaces are removed, not tabs or other whitespace. For example, a stored "ab cd 12"
        ' becomes "ABCD12" and matches an entry whose key is "abcd12" or "AB CD 12".
        Dim SearchKey As String = Replace(Regn, " ", "").ToUpper
        ' Both name checks are computed once, before the loop. IndexOf returns -1 when the text is
        ' absent, so any value above -1 means it was found.
        Dim CheckWinterbone As Integer = SearchKey.IndexOf("WINTERBONE")
        Dim CheckPemberton As Integer = SearchKey.IndexOf("PEMBERTON")

        ' Reassigned for each entry, so it always holds the parts of the entry being compared.
        Dim CheckKey() As String
        Dim C As String

        ' A linear scan from index 0. The first equal key ends the function, so entry order
        ' decides which result wins.
        For N As Integer = 0 To RegList.Count - 1
            ' Splitting on a comma gives the key at index 0 and the description at index 1. A
            ' trailing comma yields an empty string at index 1, not a missing element.
            CheckKey = RegList(N).ToString.Split(","c)
            ' Normalises the entry key exactly as SearchKey was normalised, so the comparison
            ' ignores spaces and case on both sides.
            C = Replace(CheckKey(0), " ", "").ToUpper

            ' The comparison is whole-string equality after normalisation, so a stored key that
            ' only contains an entry's key does not match.
            If C = SearchKey Then
                ' If the stored text contains either name string, the result echoes the stored
                ' text, spaces included. The description and the count digits are never consulted,
                ' so this branch never calls Substring.
                If CheckWinterbone > -1 Or CheckPemberton > -1 Then
                    Return "Registration Key = " & Regn
                End If
                ' A non-empty description takes priority over any number embedded in the key.
                If CheckKey(1).Length > 0 Then
                    Return CheckKey(1)
                ElseIf CheckKey(1).Length = 0 Then
                    ' Val reads leading digits and stops at the first non-digit. For example, a
                    ' 16-character key ending "0012" gives Substring(13, 3) = "012", Val = 12 and
                    ' NoOfComputers = 12. Characters with no leading digit give 0.
                    Dim NoOfComputers As Integer = CInt(Val(CheckKey(0).Substring(13, 3)))
                    ' The count selects only the wording of the message. Any value other than 3 or
                    ' 1, including 0, falls to the plural message.
                    Select Case NoOfComputers
                        ' A count of 3 reports just the key, with no computer count in the text.
                        Case 3
                            Return "Registration Key = " & CheckKey(0)
                        ' Singular wording for exactly one computer, for example "Licenced for 1
                        ' Computer using Registration Key " followed by the key.
                        Case 1
                            Return "Licenced for " & NoOfComputers.ToString & " Computer using Registration Key " & CheckKey(0)
                        ' The key in the message is CheckKey(0) as written in the list, not the
                        ' user's stored text.
                        Case Else
                            Return "Licenced for " & NoOfComputers.ToString & " Computers using Registration Key " & CheckKey(0)
                    End Select
                End If
            End If
        Next
        ' Reached only when no entry matched. Clearing the setting makes the next call return "No
        ' Registration" instead of repeating this check.
        My.Settings.RegistrationKey = ""
        ' Without Save, the cleared value would live only in memory and the bad key would be read
        ' again on the next run.
        My.Settings.Save()
        ' Callers can tell this result apart from "No Registration". It means a key was present
        ' but matched no entry.
        Return "Bad Registration"
    End Function
End Module
