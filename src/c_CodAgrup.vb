Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

''' <summary>
''' These are grouping codes written to and read from the account catalog XML. XmlSerializer
''' puts only the XmlEnum text in the file, for example "102.01". The member name and its
''' integer never appear there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/CatalogosParaEsqContE")>  _
Public Enum c_CodAgrup

    ''' <summary>
    ''' Item000 is 0, the default for any field or variable of this type that is never assigned.
    ''' Such a field is written as "000", so an unset code and a real "000" cannot be told apart
    ''' in the file or after reading it back. Enum.Parse of "000" lands here only because the
    ''' integer is also 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("000")>  _
    Item000
    ''' <summary>
    ''' Item100 is 1 and its first sub code "100.01" is 2, but "100.02" is declared far below
    ''' with the value 111.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("100")>  _
    Item100
    ''' <summary>
    ''' A sub code always has exactly two digits after the dot. "100.1" in a file does not match
    ''' this member and fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("100.01")>  _
    Item10001
    ''' <summary>
    ''' "101" is 3, directly after "100.01" at 2, so the values step from "100.01" to "101" with no
    ''' slot for "100.02". A lookup table keyed by these integers has to be built from this
    ''' declaration and not from the catalog's printed order, or every entry from "101" onward lands
    ''' one place off.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("101")>  _
    Item101
    ''' <summary>
    ''' "101.01" is 4. Where every sub code of a group sits right after its parent, the sub number
    ''' is the value minus the parent's value: 4 - 3 = 1 gives ".01". The same arithmetic on
    ''' "100.02" gives 111 - 1 = 110, so it only holds group by group and never across the whole
    ''' list.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("101.01")>  _
    Item10101
    ''' <summary>
    ''' "102" is 5, so Enum.Parse(GetType(c_CodAgrup), "5") returns this member. Enum.Parse of "102"
    ''' instead returns the member whose integer is 102, which is "119.03". The code text and the
    ''' integer string name different members, so text taken from a file must never go through
    ''' Enum.Parse.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("102")>  _
    Item102
    ''' <summary>
    ''' "102.01" is 6. ToString on this member gives "Item10201", not "102.01", because only
    ''' XmlSerializer consults the XmlEnum attribute. Code that needs the code text for display or
    ''' comparison has to read the XmlEnumAttribute from the field of the same name through
    ''' reflection.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("102.01")>  _
    Item10201
    ''' <summary>
    ''' "102.02" is 7. Enum.Parse accepts member names and integer strings, so "Item10202" and "7"
    ''' both give this member. "102.02" is neither a member name nor an integer, so Enum.Parse does
    ''' not map it here.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("102.02")>  _
    Item10202
    ''' <summary>
    ''' "103" is 8 and its three sub codes "103.01" to "103.03" are 9 to 11, so a value test from
    ''' Item103 to Item10303 covers exactly this group and nothing else.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("103")>  _
    Item103
    <System.Xml.Serialization.XmlEnumAttribute("103.01")>  _
    Item10301
    <System.Xml.Serialization.XmlEnumAttribute("103.02")>  _
    Item10302
    <System.Xml.Serialization.XmlEnumAttribute("103.03")>  _
    Item10303
    ''' <summary>
    ''' "104" is 12 and has a single sub code, "104.01" at 13. "105" follows at 14.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("104")>  _
    Item104
    <System.Xml.Serialization.XmlEnumAttribute("104.01")>  _
    Item10401
    ''' <summary>
    ''' "105" is 14 and its four sub codes run from 15 to 18. Because the group is contiguous, a
    ''' value test from Item105 to Item10504 selects all of it and no neighbour.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("105")>  _
    Item105
    <System.Xml.Serialization.XmlEnumAttribute("105.01")>  _
    Item10501
    <System.Xml.Serialization.XmlEnumAttribute("105.02")>  _
    Item10502
    <System.Xml.Serialization.XmlEnumAttribute("105.03")>  _
    Item10503
    <System.Xml.Serialization.XmlEnumAttribute("105.04")>  _
    Item10504
    ''' <summary>
    ''' "106" is 19 and its ten sub codes run from 20 to 29. It is the first group whose sub
    ''' codes reach ".10", which is not the same text as "106.1".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("106")>  _
    Item106
    <System.Xml.Serialization.XmlEnumAttribute("106.01")>  _
    Item10601
    <System.Xml.Serialization.XmlEnumAttribute("106.02")>  _
    Item10602
    <System.Xml.Serialization.XmlEnumAttribute("106.03")>  _
    Item10603
    <System.Xml.Serialization.XmlEnumAttribute("106.04")>  _
    Item10604
    <System.Xml.Serialization.XmlEnumAttribute("106.05")>  _
    Item10605
    <System.Xml.Serialization.XmlEnumAttribute("106.06")>  _
    Item10606
    <System.Xml.Serialization.XmlEnumAttribute("106.07")>  _
    Item10607
    <System.Xml.Serialization.XmlEnumAttribute("106.08")>  _
    Item10608
    <System.Xml.Serialization.XmlEnumAttribute("106.09")>  _
    Item10609
    ''' <summary>
    ''' "106.10" is 29, the last sub code of "106", and "107" follows at 30. In ordinal text order
    ''' "106.09" comes before "106.10" because '0' precedes '1' in the first digit after the dot, so
    ''' the fixed two-digit form keeps text order and value order in step within one group.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("106.10")>  _
    Item10610
    ''' <summary>
    ''' "107" is 30 and its five sub codes run from 31 to 35.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("107")>  _
    Item107
    <System.Xml.Serialization.XmlEnumAttribute("107.01")>  _
    Item10701
    <System.Xml.Serialization.XmlEnumAttribute("107.02")>  _
    Item10702
    <System.Xml.Serialization.XmlEnumAttribute("107.03")>  _
    Item10703
    <System.Xml.Serialization.XmlEnumAttribute("107.04")>  _
    Item10704
    <System.Xml.Serialization.XmlEnumAttribute("107.05")>  _
    Item10705
    ''' <summary>
    ''' "108" is 36 and its four sub codes run from 37 to 40. "109" follows at 41.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("108")>  _
    Item108
    <System.Xml.Serialization.XmlEnumAttribute("108.01")>  _
    Item10801
    <System.Xml.Serialization.XmlEnumAttribute("108.02")>  _
    Item10802
    <System.Xml.Serialization.XmlEnumAttribute("108.03")>  _
    Item10803
    <System.Xml.Serialization.XmlEnumAttribute("108.04")>  _
    Item10804
    ''' <summary>
    ''' "109" is 41 and its 23 sub codes run from 42 to 64. From "109.10" on, dropping the
    ''' trailing zero gives text that no member accepts.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("109")>  _
    Item109
    ''' <summary>
    ''' "109.01" is 42. Within this group the sub number is the value minus 41, so "109.01" gives 1.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("109.01")>  _
    Item10901
    <System.Xml.Serialization.XmlEnumAttribute("109.02")>  _
    Item10902
    <System.Xml.Serialization.XmlEnumAttribute("109.03")>  _
    Item10903
    <System.Xml.Serialization.XmlEnumAttribute("109.04")>  _
    Item10904
    <System.Xml.Serialization.XmlEnumAttribute("109.05")>  _
    Item10905
    <System.Xml.Serialization.XmlEnumAttribute("109.06")>  _
    Item10906
    <System.Xml.Serialization.XmlEnumAttribute("109.07")>  _
    Item10907
    <System.Xml.Serialization.XmlEnumAttribute("109.08")>  _
    Item10908
    <System.Xml.Serialization.XmlEnumAttribute("109.09")>  _
    Item10909
    ''' <summary>
    ''' "109.10" is 51, and 51 - 41 = 10 matches the two digits after the dot. Its text must be
    ''' matched as the string "109.10", since a number parsed from it loses the last zero.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("109.10")>  _
    Item10910
    <System.Xml.Serialization.XmlEnumAttribute("109.11")>  _
    Item10911
    <System.Xml.Serialization.XmlEnumAttribute("109.12")>  _
    Item10912
    <System.Xml.Serialization.XmlEnumAttribute("109.13")>  _
    Item10913
    <System.Xml.Serialization.XmlEnumAttribute("109.14")>  _
    Item10914
    <System.Xml.Serialization.XmlEnumAttribute("109.15")>  _
    Item10915
    <System.Xml.Serialization.XmlEnumAttribute("109.16")>  _
    Item10916
    <System.Xml.Serialization.XmlEnumAttribute("109.17")>  _
    Item10917
    <System.Xml.Serialization.XmlEnumAttribute("109.18")>  _
    Item10918
    <System.Xml.Serialization.XmlEnumAttribute("109.19")>  _
    Item10919
    <System.Xml.Serialization.XmlEnumAttribute("109.20")>  _
    Item10920
    <System.Xml.Serialization.XmlEnumAttribute("109.21")>  _
    Item10921
    <System.Xml.Serialization.XmlEnumAttribute("109.22")>  _
    Item10922
    ''' <summary>
    ''' "109.23" is 64, the last of this group. "110" follows at 65.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("109.23")>  _
    Item10923
    ''' <summary>
    ''' "110" is 65. The groups "110", "111" and "112" each have one sub code, so the values pair
    ''' up: "110" 65 and 66, "111" 67 and 68, "112" 69 and 70.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("110")>  _
    Item110
    <System.Xml.Serialization.XmlEnumAttribute("110.01")>  _
    Item11001
    <System.Xml.Serialization.XmlEnumAttribute("111")>  _
    Item111
    <System.Xml.Serialization.XmlEnumAttribute("111.01")>  _
    Item11101
    <System.Xml.Serialization.XmlEnumAttribute("112")>  _
    Item112
    <System.Xml.Serialization.XmlEnumAttribute("112.01")>  _
    Item11201
    ''' <summary>
    ''' "113" is 71 and its eight sub codes run from 72 to 79.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("113")>  _
    Item113
    <System.Xml.Serialization.XmlEnumAttribute("113.01")>  _
    Item11301
    <System.Xml.Serialization.XmlEnumAttribute("113.02")>  _
    Item11302
    <System.Xml.Serialization.XmlEnumAttribute("113.03")>  _
    Item11303
    <System.Xml.Serialization.XmlEnumAttribute("113.04")>  _
    Item11304
    <System.Xml.Serialization.XmlEnumAttribute("113.05")>  _
    Item11305
    <System.Xml.Serialization.XmlEnumAttribute("113.06")>  _
    Item11306
    <System.Xml.Serialization.XmlEnumAttribute("113.07")>  _
    Item11307
    <System.Xml.Serialization.XmlEnumAttribute("113.08")>  _
    Item11308
    ''' <summary>
    ''' "114" is 80 and "114.01" is 81.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("114")>  _
    Item114
    <System.Xml.Serialization.XmlEnumAttribute("114.01")>  _
    Item11401
    ''' <summary>
    ''' "115" is 82 and its seven sub codes run from 83 to 89.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("115")>  _
    Item115
    <System.Xml.Serialization.XmlEnumAttribute("115.01")>  _
    Item11501
    <System.Xml.Serialization.XmlEnumAttribute("115.02")>  _
    Item11502
    <System.Xml.Serialization.XmlEnumAttribute("115.03")>  _
    Item11503
    <System.Xml.Serialization.XmlEnumAttribute("115.04")>  _
    Item11504
    <System.Xml.Serialization.XmlEnumAttribute("115.05")>  _
    Item11505
    <System.Xml.Serialization.XmlEnumAttribute("115.06")>  _
    Item11506
    <System.Xml.Serialization.XmlEnumAttribute("115.07")>  _
    Item11507
    ''' <summary>
    ''' "116" is 90 with "116.01" at 91, and "117" is 92 with "117.01" at 93.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("116")>  _
    Item116
    <System.Xml.Serialization.XmlEnumAttribute("116.01")>  _
    Item11601
    <System.Xml.Serialization.XmlEnumAttribute("117")>  _
    Item117
    <System.Xml.Serialization.XmlEnumAttribute("117.01")>  _
    Item11701
    ''' <summary>
    ''' "118" is 94 and its four sub codes run from 95 to 98.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("118")>  _
    Item118
    <System.Xml.Serialization.XmlEnumAttribute("118.01")>  _
    Item11801
    <System.Xml.Serialization.XmlEnumAttribute("118.02")>  _
    Item11802
    <System.Xml.Serialization.XmlEnumAttribute("118.03")>  _
    Item11803
    <System.Xml.Serialization.XmlEnumAttribute("118.04")>  _
    Item11804
    ''' <summary>
    ''' "119" is 99, so Enum.Parse of "99" returns it. Enum.Parse of "119" returns the member whose
    ''' integer is 119, which is "154.01", not this one.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("119")>  _
    Item119
    ''' <summary>
    ''' This member has integer value 100. Enum.Parse(GetType(c_CodAgrup), "100") returns it,
    ''' which is "119.01", not Item100. A whole-number string is read as an integer, not as a
    ''' code.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("119.01")>  _
    Item11901
    ''' <summary>
    ''' "119.02" is 101. Its neighbours "119.03" and "119.04" are 102 and 103.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("119.02")>  _
    Item11902
    <System.Xml.Serialization.XmlEnumAttribute("119.03")>  _
    Item11903
    <System.Xml.Serialization.XmlEnumAttribute("119.04")>  _
    Item11904
    ''' <summary>
    ''' "120" is 104 and its four sub codes run from 105 to 108.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("120")>  _
    Item120
    <System.Xml.Serialization.XmlEnumAttribute("120.01")>  _
    Item12001
    <System.Xml.Serialization.XmlEnumAttribute("120.02")>  _
    Item12002
    <System.Xml.Serialization.XmlEnumAttribute("120.03")>  _
    Item12003
    <System.Xml.Serialization.XmlEnumAttribute("120.04")>  _
    Item12004
    ''' <summary>
    ''' "121" is 109, one below "121.01" at 110.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("121")>  _
    Item121
    ''' <summary>
    ''' "121.01" is 110, the last of the run that starts at "100". A check such as value &lt;=
    ''' Item12101, meant to cover "100" to "121.01", still lets in "100.01" but leaves out
    ''' "100.02", which is 111.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("121.01")>  _
    Item12101
    ''' <summary>
    ''' This member is out of place. Its text is "100.02" and its integer is 111, but its
    ''' sibling "100.01" is 2. Enum.GetValues and any sort by value therefore list "100.02"
    ''' after "121.01". Moving it up beside Item10001 would renumber members 3 to 110 and change
    ''' every stored integer from the moved one onward. When catalog order is needed, sort by
    ''' the XmlEnum text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("100.02")>  _
    Item10002
    ''' <summary>
    ''' The list jumps from "121" to "151", so codes 122 to 150 have no member and fail to read.
    ''' Item151 is 112, directly after "100.02".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("151")>  _
    Item151
    ''' <summary>
    ''' "151.01" is 113. From "151" to "170" each group has one sub code, so a group "1xx" in that
    ''' range is 112 + 2 * (xx - 51) and its ".01" is one more. For "160": 112 + 2 * 9 = 130, and
    ''' "160.01" is 131.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("151.01")>  _
    Item15101
    <System.Xml.Serialization.XmlEnumAttribute("152")>  _
    Item152
    <System.Xml.Serialization.XmlEnumAttribute("152.01")>  _
    Item15201
    <System.Xml.Serialization.XmlEnumAttribute("153")>  _
    Item153
    <System.Xml.Serialization.XmlEnumAttribute("153.01")>  _
    Item15301
    <System.Xml.Serialization.XmlEnumAttribute("154")>  _
    Item154
    <System.Xml.Serialization.XmlEnumAttribute("154.01")>  _
    Item15401
    <System.Xml.Serialization.XmlEnumAttribute("155")>  _
    Item155
    <System.Xml.Serialization.XmlEnumAttribute("155.01")>  _
    Item15501
    <System.Xml.Serialization.XmlEnumAttribute("156")>  _
    Item156
    <System.Xml.Serialization.XmlEnumAttribute("156.01")>  _
    Item15601
    <System.Xml.Serialization.XmlEnumAttribute("157")>  _
    Item157
    <System.Xml.Serialization.XmlEnumAttribute("157.01")>  _
    Item15701
    ''' <summary>
    ''' "158" is 112 + 2 * 7 = 126 and "158.01" is 127.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("158")>  _
    Item158
    <System.Xml.Serialization.XmlEnumAttribute("158.01")>  _
    Item15801
    <System.Xml.Serialization.XmlEnumAttribute("159")>  _
    Item159
    <System.Xml.Serialization.XmlEnumAttribute("159.01")>  _
    Item15901
    <System.Xml.Serialization.XmlEnumAttribute("160")>  _
    Item160
    <System.Xml.Serialization.XmlEnumAttribute("160.01")>  _
    Item16001
    <System.Xml.Serialization.XmlEnumAttribute("161")>  _
    Item161
    <System.Xml.Serialization.XmlEnumAttribute("161.01")>  _
    Item16101
    <System.Xml.Serialization.XmlEnumAttribute("162")>  _
    Item162
    <System.Xml.Serialization.XmlEnumAttribute("162.01")>  _
    Item16201
    <System.Xml.Serialization.XmlEnumAttribute("163")>  _
    Item163
    <System.Xml.Serialization.XmlEnumAttribute("163.01")>  _
    Item16301
    <System.Xml.Serialization.XmlEnumAttribute("164")>  _
    Item164
    <System.Xml.Serialization.XmlEnumAttribute("164.01")>  _
    Item16401
    <System.Xml.Serialization.XmlEnumAttribute("165")>  _
    Item165
    <System.Xml.Serialization.XmlEnumAttribute("165.01")>  _
    Item16501
    <System.Xml.Serialization.XmlEnumAttribute("166")>  _
    Item166
    <System.Xml.Serialization.XmlEnumAttribute("166.01")>  _
    Item16601
    <System.Xml.Serialization.XmlEnumAttribute("167")>  _
    Item167
    <System.Xml.Serialization.XmlEnumAttribute("167.01")>  _
    Item16701
    <System.Xml.Serialization.XmlEnumAttribute("168")>  _
    Item168
    <System.Xml.Serialization.XmlEnumAttribute("168.01")>  _
    Item16801
    <System.Xml.Serialization.XmlEnumAttribute("169")>  _
    Item169
    <System.Xml.Serialization.XmlEnumAttribute("169.01")>  _
    Item16901
    ''' <summary>
    ''' "170" is 112 + 2 * 19 = 150 and "170.01" is 151, the last pair before "171" at 152.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("170")>  _
    Item170
    <System.Xml.Serialization.XmlEnumAttribute("170.01")>  _
    Item17001
    ''' <summary>
    ''' "171" is 152 and its 18 sub codes run from 153 to 170.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("171")>  _
    Item171
    ''' <summary>
    ''' "171.01" is 153. Within this group the sub number is the value minus 152.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("171.01")>  _
    Item17101
    <System.Xml.Serialization.XmlEnumAttribute("171.02")>  _
    Item17102
    <System.Xml.Serialization.XmlEnumAttribute("171.03")>  _
    Item17103
    <System.Xml.Serialization.XmlEnumAttribute("171.04")>  _
    Item17104
    <System.Xml.Serialization.XmlEnumAttribute("171.05")>  _
    Item17105
    <System.Xml.Serialization.XmlEnumAttribute("171.06")>  _
    Item17106
    <System.Xml.Serialization.XmlEnumAttribute("171.07")>  _
    Item17107
    <System.Xml.Serialization.XmlEnumAttribute("171.08")>  _
    Item17108
    <System.Xml.Serialization.XmlEnumAttribute("171.09")>  _
    Item17109
    ''' <summary>
    ''' "171.10" is 162, since 153 + 9 = 162.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("171.10")>  _
    Item17110
    <System.Xml.Serialization.XmlEnumAttribute("171.11")>  _
    Item17111
    <System.Xml.Serialization.XmlEnumAttribute("171.12")>  _
    Item17112
    <System.Xml.Serialization.XmlEnumAttribute("171.13")>  _
    Item17113
    <System.Xml.Serialization.XmlEnumAttribute("171.14")>  _
    Item17114
    <System.Xml.Serialization.XmlEnumAttribute("171.15")>  _
    Item17115
    <System.Xml.Serialization.XmlEnumAttribute("171.16")>  _
    Item17116
    <System.Xml.Serialization.XmlEnumAttribute("171.17")>  _
    Item17117
    ''' <summary>
    ''' "171.18" is 170, the last sub code of "171".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("171.18")>  _
    Item17118
    ''' <summary>
    ''' CInt(Item172) is 171 while Item171 is 152. The digits in a member never give its
    ''' integer, or the reverse. "172" has 18 sub codes, from 172 to 189.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("172")>  _
    Item172
    ''' <summary>
    ''' "172.01" is 172. This is why Enum.Parse of "172" returns "172.01" and not "172", which is
    ''' 171.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("172.01")>  _
    Item17201
    <System.Xml.Serialization.XmlEnumAttribute("172.02")>  _
    Item17202
    <System.Xml.Serialization.XmlEnumAttribute("172.03")>  _
    Item17203
    <System.Xml.Serialization.XmlEnumAttribute("172.04")>  _
    Item17204
    <System.Xml.Serialization.XmlEnumAttribute("172.05")>  _
    Item17205
    <System.Xml.Serialization.XmlEnumAttribute("172.06")>  _
    Item17206
    <System.Xml.Serialization.XmlEnumAttribute("172.07")>  _
    Item17207
    <System.Xml.Serialization.XmlEnumAttribute("172.08")>  _
    Item17208
    <System.Xml.Serialization.XmlEnumAttribute("172.09")>  _
    Item17209
    <System.Xml.Serialization.XmlEnumAttribute("172.10")>  _
    Item17210
    <System.Xml.Serialization.XmlEnumAttribute("172.11")>  _
    Item17211
    <System.Xml.Serialization.XmlEnumAttribute("172.12")>  _
    Item17212
    <System.Xml.Serialization.XmlEnumAttribute("172.13")>  _
    Item17213
    <System.Xml.Serialization.XmlEnumAttribute("172.14")>  _
    Item17214
    <System.Xml.Serialization.XmlEnumAttribute("172.15")>  _
    Item17215
    <System.Xml.Serialization.XmlEnumAttribute("172.16")>  _
    Item17216
    <System.Xml.Serialization.XmlEnumAttribute("172.17")>  _
    Item17217
    ''' <summary>
    ''' "172.18" is 189, the last sub code of "172". "173" follows at 190.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("172.18")>  _
    Item17218
    ''' <summary>
    ''' "173" is 190. From "173" to "182" each group has one sub code, so a group "1xx" in that
    ''' range is 190 + 2 * (xx - 73). For "180": 190 + 14 = 204, and "180.01" is 205.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("173")>  _
    Item173
    <System.Xml.Serialization.XmlEnumAttribute("173.01")>  _
    Item17301
    <System.Xml.Serialization.XmlEnumAttribute("174")>  _
    Item174
    <System.Xml.Serialization.XmlEnumAttribute("174.01")>  _
    Item17401
    <System.Xml.Serialization.XmlEnumAttribute("175")>  _
    Item175
    <System.Xml.Serialization.XmlEnumAttribute("175.01")>  _
    Item17501
    <System.Xml.Serialization.XmlEnumAttribute("176")>  _
    Item176
    <System.Xml.Serialization.XmlEnumAttribute("176.01")>  _
    Item17601
    <System.Xml.Serialization.XmlEnumAttribute("177")>  _
    Item177
    <System.Xml.Serialization.XmlEnumAttribute("177.01")>  _
    Item17701
    ''' <summary>
    ''' "178" is 190 + 10 = 200. Enum.Parse of "200" returns this member, not Item200, which is 250.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("178")>  _
    Item178
    <System.Xml.Serialization.XmlEnumAttribute("178.01")>  _
    Item17801
    <System.Xml.Serialization.XmlEnumAttribute("179")>  _
    Item179
    <System.Xml.Serialization.XmlEnumAttribute("179.01")>  _
    Item17901
    <System.Xml.Serialization.XmlEnumAttribute("180")>  _
    Item180
    <System.Xml.Serialization.XmlEnumAttribute("180.01")>  _
    Item18001
    <System.Xml.Serialization.XmlEnumAttribute("181")>  _
    Item181
    <System.Xml.Serialization.XmlEnumAttribute("181.01")>  _
    Item18101
    <System.Xml.Serialization.XmlEnumAttribute("182")>  _
    Item182
    <System.Xml.Serialization.XmlEnumAttribute("182.01")>  _
    Item18201
    ''' <summary>
    ''' "183" is 210 and its ten sub codes run from 211 to 220.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("183")>  _
    Item183
    <System.Xml.Serialization.XmlEnumAttribute("183.01")>  _
    Item18301
    <System.Xml.Serialization.XmlEnumAttribute("183.02")>  _
    Item18302
    <System.Xml.Serialization.XmlEnumAttribute("183.03")>  _
    Item18303
    <System.Xml.Serialization.XmlEnumAttribute("183.04")>  _
    Item18304
    <System.Xml.Serialization.XmlEnumAttribute("183.05")>  _
    Item18305
    <System.Xml.Serialization.XmlEnumAttribute("183.06")>  _
    Item18306
    <System.Xml.Serialization.XmlEnumAttribute("183.07")>  _
    Item18307
    <System.Xml.Serialization.XmlEnumAttribute("183.08")>  _
    Item18308
    <System.Xml.Serialization.XmlEnumAttribute("183.09")>  _
    Item18309
    <System.Xml.Serialization.XmlEnumAttribute("183.10")>  _
    Item18310
    ''' <summary>
    ''' "184" is 221 and its three sub codes run from 222 to 224.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("184")>  _
    Item184
    <System.Xml.Serialization.XmlEnumAttribute("184.01")>  _
    Item18401
    <System.Xml.Serialization.XmlEnumAttribute("184.02")>  _
    Item18402
    <System.Xml.Serialization.XmlEnumAttribute("184.03")>  _
    Item18403
    ''' <summary>
    ''' "185" is 225 and "185.01" is 226.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("185")>  _
    Item185
    <System.Xml.Serialization.XmlEnumAttribute("185.01")>  _
    Item18501
    ''' <summary>
    ''' "186" is 227 and its ten sub codes run from 228 to 237.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("186")>  _
    Item186
    <System.Xml.Serialization.XmlEnumAttribute("186.01")>  _
    Item18601
    <System.Xml.Serialization.XmlEnumAttribute("186.02")>  _
    Item18602
    <System.Xml.Serialization.XmlEnumAttribute("186.03")>  _
    Item18603
    <System.Xml.Serialization.XmlEnumAttribute("186.04")>  _
    Item18604
    <System.Xml.Serialization.XmlEnumAttribute("186.05")>  _
    Item18605
    <System.Xml.Serialization.XmlEnumAttribute("186.06")>  _
    Item18606
    <System.Xml.Serialization.XmlEnumAttribute("186.07")>  _
    Item18607
    <System.Xml.Serialization.XmlEnumAttribute("186.08")>  _
    Item18608
    <System.Xml.Serialization.XmlEnumAttribute("186.09")>  _
    Item18609
    <System.Xml.Serialization.XmlEnumAttribute("186.10")>  _
    Item18610
    ''' <summary>
    ''' "187" is 238 and "187.01" is 239.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("187")>  _
    Item187
    <System.Xml.Serialization.XmlEnumAttribute("187.01")>  _
    Item18701
    ''' <summary>
    ''' "188" is 240 and its three sub codes run from 241 to 243.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("188")>  _
    Item188
    <System.Xml.Serialization.XmlEnumAttribute("188.01")>  _
    Item18801
    <System.Xml.Serialization.XmlEnumAttribute("188.02")>  _
    Item18802
    <System.Xml.Serialization.XmlEnumAttribute("188.03")>  _
    Item18803
    ''' <summary>
    ''' "189" is 244 with "189.01" at 245, and "190" is 246 with "190.01" at 247.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("189")>  _
    Item189
    <System.Xml.Serialization.XmlEnumAttribute("189.01")>  _
    Item18901
    <System.Xml.Serialization.XmlEnumAttribute("190")>  _
    Item190
    <System.Xml.Serialization.XmlEnumAttribute("190.01")>  _
    Item19001
    <System.Xml.Serialization.XmlEnumAttribute("191")>  _
    Item191
    ''' <summary>
    ''' "191.01" is 249, the last member before "200". Codes 192 to 199 are not listed and fail
    ''' to read.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("191.01")>  _
    Item19101
    ''' <summary>
    ''' "200" is 250. The members from "200" to "218.01" take 250 to 357, and "200.02" follows
    ''' at 358.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("200")>  _
    Item200
    ''' <summary>
    ''' "200.01" is 251 and sits next to its parent, unlike "200.02".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("200.01")>  _
    Item20001
    ''' <summary>
    ''' "201" is 252, directly after "200.01" at 251, because "200.02" is declared far below. Its
    ''' four sub codes run from 253 to 256.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("201")>  _
    Item201
    <System.Xml.Serialization.XmlEnumAttribute("201.01")>  _
    Item20101
    <System.Xml.Serialization.XmlEnumAttribute("201.02")>  _
    Item20102
    <System.Xml.Serialization.XmlEnumAttribute("201.03")>  _
    Item20103
    <System.Xml.Serialization.XmlEnumAttribute("201.04")>  _
    Item20104
    ''' <summary>
    ''' "202" is 257 and its twelve sub codes run from 258 to 269.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("202")>  _
    Item202
    <System.Xml.Serialization.XmlEnumAttribute("202.01")>  _
    Item20201
    <System.Xml.Serialization.XmlEnumAttribute("202.02")>  _
    Item20202
    <System.Xml.Serialization.XmlEnumAttribute("202.03")>  _
    Item20203
    <System.Xml.Serialization.XmlEnumAttribute("202.04")>  _
    Item20204
    <System.Xml.Serialization.XmlEnumAttribute("202.05")>  _
    Item20205
    <System.Xml.Serialization.XmlEnumAttribute("202.06")>  _
    Item20206
    <System.Xml.Serialization.XmlEnumAttribute("202.07")>  _
    Item20207
    <System.Xml.Serialization.XmlEnumAttribute("202.08")>  _
    Item20208
    <System.Xml.Serialization.XmlEnumAttribute("202.09")>  _
    Item20209
    ''' <summary>
    ''' "202.10" is 258 + 9 = 267.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("202.10")>  _
    Item20210
    <System.Xml.Serialization.XmlEnumAttribute("202.11")>  _
    Item20211
    <System.Xml.Serialization.XmlEnumAttribute("202.12")>  _
    Item20212
    ''' <summary>
    ''' "203" is 270 and its 18 sub codes run from 271 to 288.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("203")>  _
    Item203
    <System.Xml.Serialization.XmlEnumAttribute("203.01")>  _
    Item20301
    <System.Xml.Serialization.XmlEnumAttribute("203.02")>  _
    Item20302
    <System.Xml.Serialization.XmlEnumAttribute("203.03")>  _
    Item20303
    <System.Xml.Serialization.XmlEnumAttribute("203.04")>  _
    Item20304
    <System.Xml.Serialization.XmlEnumAttribute("203.05")>  _
    Item20305
    <System.Xml.Serialization.XmlEnumAttribute("203.06")>  _
    Item20306
    <System.Xml.Serialization.XmlEnumAttribute("203.07")>  _
    Item20307
    <System.Xml.Serialization.XmlEnumAttribute("203.08")>  _
    Item20308
    <System.Xml.Serialization.XmlEnumAttribute("203.09")>  _
    Item20309
    <System.Xml.Serialization.XmlEnumAttribute("203.10")>  _
    Item20310
    <System.Xml.Serialization.XmlEnumAttribute("203.11")>  _
    Item20311
    <System.Xml.Serialization.XmlEnumAttribute("203.12")>  _
    Item20312
    <System.Xml.Serialization.XmlEnumAttribute("203.13")>  _
    Item20313
    <System.Xml.Serialization.XmlEnumAttribute("203.14")>  _
    Item20314
    <System.Xml.Serialization.XmlEnumAttribute("203.15")>  _
    Item20315
    <System.Xml.Serialization.XmlEnumAttribute("203.16")>  _
    Item20316
    <System.Xml.Serialization.XmlEnumAttribute("203.17")>  _
    Item20317
    <System.Xml.Serialization.XmlEnumAttribute("203.18")>  _
    Item20318
    ''' <summary>
    ''' "204" is 289 and "204.01" is 290.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("204")>  _
    Item204
    <System.Xml.Serialization.XmlEnumAttribute("204.01")>  _
    Item20401
    ''' <summary>
    ''' "205" is 291 and its six sub codes run from 292 to 297.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("205")>  _
    Item205
    <System.Xml.Serialization.XmlEnumAttribute("205.01")>  _
    Item20501
    <System.Xml.Serialization.XmlEnumAttribute("205.02")>  _
    Item20502
    <System.Xml.Serialization.XmlEnumAttribute("205.03")>  _
    Item20503
    <System.Xml.Serialization.XmlEnumAttribute("205.04")>  _
    Item20504
    <System.Xml.Serialization.XmlEnumAttribute("205.05")>  _
    Item20505
    <System.Xml.Serialization.XmlEnumAttribute("205.06")>  _
    Item20506
    ''' <summary>
    ''' "206" is 298 and its five sub codes run from 299 to 303. "206.02" is 300, so Enum.Parse of
    ''' "300" returns it and not Item300, which is 419.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("206")>  _
    Item206
    <System.Xml.Serialization.XmlEnumAttribute("206.01")>  _
    Item20601
    <System.Xml.Serialization.XmlEnumAttribute("206.02")>  _
    Item20602
    <System.Xml.Serialization.XmlEnumAttribute("206.03")>  _
    Item20603
    <System.Xml.Serialization.XmlEnumAttribute("206.04")>  _
    Item20604
    <System.Xml.Serialization.XmlEnumAttribute("206.05")>  _
    Item20605
    ''' <summary>
    ''' "207" is 304 and its two sub codes are 305 and 306.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("207")>  _
    Item207
    <System.Xml.Serialization.XmlEnumAttribute("207.01")>  _
    Item20701
    <System.Xml.Serialization.XmlEnumAttribute("207.02")>  _
    Item20702
    ''' <summary>
    ''' "208" is 307 with sub codes 308 and 309.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("208")>  _
    Item208
    <System.Xml.Serialization.XmlEnumAttribute("208.01")>  _
    Item20801
    <System.Xml.Serialization.XmlEnumAttribute("208.02")>  _
    Item20802
    ''' <summary>
    ''' "209" is 310 with sub codes 311 and 312.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("209")>  _
    Item209
    <System.Xml.Serialization.XmlEnumAttribute("209.01")>  _
    Item20901
    <System.Xml.Serialization.XmlEnumAttribute("209.02")>  _
    Item20902
    ''' <summary>
    ''' "210" is 313 and its seven sub codes run from 314 to 320.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("210")>  _
    Item210
    <System.Xml.Serialization.XmlEnumAttribute("210.01")>  _
    Item21001
    <System.Xml.Serialization.XmlEnumAttribute("210.02")>  _
    Item21002
    <System.Xml.Serialization.XmlEnumAttribute("210.03")>  _
    Item21003
    <System.Xml.Serialization.XmlEnumAttribute("210.04")>  _
    Item21004
    <System.Xml.Serialization.XmlEnumAttribute("210.05")>  _
    Item21005
    <System.Xml.Serialization.XmlEnumAttribute("210.06")>  _
    Item21006
    <System.Xml.Serialization.XmlEnumAttribute("210.07")>  _
    Item21007
    ''' <summary>
    ''' "211" is 321 and its three sub codes run from 322 to 324.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("211")>  _
    Item211
    <System.Xml.Serialization.XmlEnumAttribute("211.01")>  _
    Item21101
    <System.Xml.Serialization.XmlEnumAttribute("211.02")>  _
    Item21102
    <System.Xml.Serialization.XmlEnumAttribute("211.03")>  _
    Item21103
    ''' <summary>
    ''' "212" is 325 and "212.01" is 326.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("212")>  _
    Item212
    <System.Xml.Serialization.XmlEnumAttribute("212.01")>  _
    Item21201
    ''' <summary>
    ''' "213" is 327 and its seven sub codes run from 328 to 334.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("213")>  _
    Item213
    <System.Xml.Serialization.XmlEnumAttribute("213.01")>  _
    Item21301
    <System.Xml.Serialization.XmlEnumAttribute("213.02")>  _
    Item21302
    <System.Xml.Serialization.XmlEnumAttribute("213.03")>  _
    Item21303
    <System.Xml.Serialization.XmlEnumAttribute("213.04")>  _
    Item21304
    <System.Xml.Serialization.XmlEnumAttribute("213.05")>  _
    Item21305
    <System.Xml.Serialization.XmlEnumAttribute("213.06")>  _
    Item21306
    <System.Xml.Serialization.XmlEnumAttribute("213.07")>  _
    Item21307
    ''' <summary>
    ''' "214" is 335 and "214.01" is 336.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("214")>  _
    Item214
    <System.Xml.Serialization.XmlEnumAttribute("214.01")>  _
    Item21401
    ''' <summary>
    ''' "215" is 337 and its three sub codes run from 338 to 340.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("215")>  _
    Item215
    <System.Xml.Serialization.XmlEnumAttribute("215.01")>  _
    Item21501
    <System.Xml.Serialization.XmlEnumAttribute("215.02")>  _
    Item21502
    <System.Xml.Serialization.XmlEnumAttribute("215.03")>  _
    Item21503
    ''' <summary>
    ''' "216" is 341 and its twelve sub codes run from 342 to 353.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("216")>  _
    Item216
    <System.Xml.Serialization.XmlEnumAttribute("216.01")>  _
    Item21601
    <System.Xml.Serialization.XmlEnumAttribute("216.02")>  _
    Item21602
    <System.Xml.Serialization.XmlEnumAttribute("216.03")>  _
    Item21603
    <System.Xml.Serialization.XmlEnumAttribute("216.04")>  _
    Item21604
    <System.Xml.Serialization.XmlEnumAttribute("216.05")>  _
    Item21605
    <System.Xml.Serialization.XmlEnumAttribute("216.06")>  _
    Item21606
    <System.Xml.Serialization.XmlEnumAttribute("216.07")>  _
    Item21607
    <System.Xml.Serialization.XmlEnumAttribute("216.08")>  _
    Item21608
    <System.Xml.Serialization.XmlEnumAttribute("216.09")>  _
    Item21609
    <System.Xml.Serialization.XmlEnumAttribute("216.10")>  _
    Item21610
    <System.Xml.Serialization.XmlEnumAttribute("216.11")>  _
    Item21611
    <System.Xml.Serialization.XmlEnumAttribute("216.12")>  _
    Item21612
    ''' <summary>
    ''' "217" is 354 with "217.01" at 355. "218" at 356 and "218.01" at 357 close the run that
    ''' starts at "200".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("217")>  _
    Item217
    <System.Xml.Serialization.XmlEnumAttribute("217.01")>  _
    Item21701
    <System.Xml.Serialization.XmlEnumAttribute("218")>  _
    Item218
    <System.Xml.Serialization.XmlEnumAttribute("218.01")>  _
    Item21801
    ''' <summary>
    ''' Same case as "100.02". "200.02" has integer 358 and sits between "218.01" (357) and
    ''' "251" (359), while "200.01" is 251. A value range from Item200 to Item21801 leaves it
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("200.02")>  _
    Item20002
    ''' <summary>
    ''' The list jumps from "218" to "251", so codes 219 to 250 fail to read. "251" is 359 and
    ''' its six sub codes run from 360 to 365.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("251")>  _
    Item251
    ''' <summary>
    ''' "251.01" is 360. Within this group the sub number is the value minus 359.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("251.01")>  _
    Item25101
    <System.Xml.Serialization.XmlEnumAttribute("251.02")>  _
    Item25102
    <System.Xml.Serialization.XmlEnumAttribute("251.03")>  _
    Item25103
    <System.Xml.Serialization.XmlEnumAttribute("251.04")>  _
    Item25104
    <System.Xml.Serialization.XmlEnumAttribute("251.05")>  _
    Item25105
    <System.Xml.Serialization.XmlEnumAttribute("251.06")>  _
    Item25106
    ''' <summary>
    ''' "252" is 366 and its 17 sub codes run from 367 to 383.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("252")>  _
    Item252
    ''' <summary>
    ''' "252.01" is 367. Within this group the sub number is the value minus 366.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("252.01")>  _
    Item25201
    <System.Xml.Serialization.XmlEnumAttribute("252.02")>  _
    Item25202
    <System.Xml.Serialization.XmlEnumAttribute("252.03")>  _
    Item25203
    <System.Xml.Serialization.XmlEnumAttribute("252.04")>  _
    Item25204
    <System.Xml.Serialization.XmlEnumAttribute("252.05")>  _
    Item25205
    <System.Xml.Serialization.XmlEnumAttribute("252.06")>  _
    Item25206
    <System.Xml.Serialization.XmlEnumAttribute("252.07")>  _
    Item25207
    <System.Xml.Serialization.XmlEnumAttribute("252.08")>  _
    Item25208
    <System.Xml.Serialization.XmlEnumAttribute("252.09")>  _
    Item25209
    <System.Xml.Serialization.XmlEnumAttribute("252.10")>  _
    Item25210
    <System.Xml.Serialization.XmlEnumAttribute("252.11")>  _
    Item25211
    <System.Xml.Serialization.XmlEnumAttribute("252.12")>  _
    Item25212
    <System.Xml.Serialization.XmlEnumAttribute("252.13")>  _
    Item25213
    <System.Xml.Serialization.XmlEnumAttribute("252.14")>  _
    Item25214
    <System.Xml.Serialization.XmlEnumAttribute("252.15")>  _
    Item25215
    ''' <summary>
    ''' "252.16" is 367 + 15 = 382.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("252.16")>  _
    Item25216
    <System.Xml.Serialization.XmlEnumAttribute("252.17")>  _
    Item25217
    ''' <summary>
    ''' "253" is 384 and its 18 sub codes run from 385 to 402.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("253")>  _
    Item253
    ''' <summary>
    ''' "253.01" is 385. Within this group the sub number is the value minus 384.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("253.01")>  _
    Item25301
    <System.Xml.Serialization.XmlEnumAttribute("253.02")>  _
    Item25302
    <System.Xml.Serialization.XmlEnumAttribute("253.03")>  _
    Item25303
    <System.Xml.Serialization.XmlEnumAttribute("253.04")>  _
    Item25304
    <System.Xml.Serialization.XmlEnumAttribute("253.05")>  _
    Item25305
    <System.Xml.Serialization.XmlEnumAttribute("253.06")>  _
    Item25306
    <System.Xml.Serialization.XmlEnumAttribute("253.07")>  _
    Item25307
    <System.Xml.Serialization.XmlEnumAttribute("253.08")>  _
    Item25308
    <System.Xml.Serialization.XmlEnumAttribute("253.09")>  _
    Item25309
    <System.Xml.Serialization.XmlEnumAttribute("253.10")>  _
    Item25310
    <System.Xml.Serialization.XmlEnumAttribute("253.11")>  _
    Item25311
    <System.Xml.Serialization.XmlEnumAttribute("253.12")>  _
    Item25312
    <System.Xml.Serialization.XmlEnumAttribute("253.13")>  _
    Item25313
    <System.Xml.Serialization.XmlEnumAttribute("253.14")>  _
    Item25314
    <System.Xml.Serialization.XmlEnumAttribute("253.15")>  _
    Item25315
    ''' <summary>
    ''' "253.16" is 385 + 15 = 400. Enum.Parse of "400" returns this member, not Item400, which is
    ''' 443.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("253.16")>  _
    Item25316
    <System.Xml.Serialization.XmlEnumAttribute("253.17")>  _
    Item25317
    <System.Xml.Serialization.XmlEnumAttribute("253.18")>  _
    Item25318
    ''' <summary>
    ''' "254" is 403. From "254" to "258" each group has one sub code, so a group "25x" in that
    ''' range is 403 + 2 * (x - 4). For "258": 403 + 8 = 411, and "258.01" is 412.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("254")>  _
    Item254
    <System.Xml.Serialization.XmlEnumAttribute("254.01")>  _
    Item25401
    <System.Xml.Serialization.XmlEnumAttribute("255")>  _
    Item255
    <System.Xml.Serialization.XmlEnumAttribute("255.01")>  _
    Item25501
    <System.Xml.Serialization.XmlEnumAttribute("256")>  _
    Item256
    <System.Xml.Serialization.XmlEnumAttribute("256.01")>  _
    Item25601
    <System.Xml.Serialization.XmlEnumAttribute("257")>  _
    Item257
    <System.Xml.Serialization.XmlEnumAttribute("257.01")>  _
    Item25701
    <System.Xml.Serialization.XmlEnumAttribute("258")>  _
    Item258
    <System.Xml.Serialization.XmlEnumAttribute("258.01")>  _
    Item25801
    ''' <summary>
    ''' "259" is 413 and its three sub codes run from 414 to 416.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("259")>  _
    Item259
    <System.Xml.Serialization.XmlEnumAttribute("259.01")>  _
    Item25901
    <System.Xml.Serialization.XmlEnumAttribute("259.02")>  _
    Item25902
    <System.Xml.Serialization.XmlEnumAttribute("259.03")>  _
    Item25903
    ''' <summary>
    ''' "260" is 417, one below "260.01" at 418.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("260")>  _
    Item260
    ''' <summary>
    ''' "260.01" is 418, the last member before "300".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("260.01")>  _
    Item26001
    ''' <summary>
    ''' "300" is 419. Unlike "100" and "200" it has no sub code of its own, so "300.01" is not
    ''' listed and fails to read. The same holds for "000", "400", "500", "600", "700" and
    ''' "800".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("300")>  _
    Item300
    ''' <summary>
    ''' "301" is 420, right after "300" at 419 with nothing between them. Its five sub codes run
    ''' from 421 to 425.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("301")>  _
    Item301
    <System.Xml.Serialization.XmlEnumAttribute("301.01")>  _
    Item30101
    <System.Xml.Serialization.XmlEnumAttribute("301.02")>  _
    Item30102
    <System.Xml.Serialization.XmlEnumAttribute("301.03")>  _
    Item30103
    <System.Xml.Serialization.XmlEnumAttribute("301.04")>  _
    Item30104
    <System.Xml.Serialization.XmlEnumAttribute("301.05")>  _
    Item30105
    ''' <summary>
    ''' "302" is 426 and its three sub codes run from 427 to 429.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("302")>  _
    Item302
    <System.Xml.Serialization.XmlEnumAttribute("302.01")>  _
    Item30201
    <System.Xml.Serialization.XmlEnumAttribute("302.02")>  _
    Item30202
    <System.Xml.Serialization.XmlEnumAttribute("302.03")>  _
    Item30203
    ''' <summary>
    ''' "303" is 430 and "303.01" is 431.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("303")>  _
    Item303
    <System.Xml.Serialization.XmlEnumAttribute("303.01")>  _
    Item30301
    ''' <summary>
    ''' "304" is 432 and its four sub codes run from 433 to 436.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("304")>  _
    Item304
    <System.Xml.Serialization.XmlEnumAttribute("304.01")>  _
    Item30401
    <System.Xml.Serialization.XmlEnumAttribute("304.02")>  _
    Item30402
    <System.Xml.Serialization.XmlEnumAttribute("304.03")>  _
    Item30403
    <System.Xml.Serialization.XmlEnumAttribute("304.04")>  _
    Item30404
    ''' <summary>
    ''' "305" is 437 and its three sub codes run from 438 to 440.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("305")>  _
    Item305
    <System.Xml.Serialization.XmlEnumAttribute("305.01")>  _
    Item30501
    <System.Xml.Serialization.XmlEnumAttribute("305.02")>  _
    Item30502
    <System.Xml.Serialization.XmlEnumAttribute("305.03")>  _
    Item30503
    ''' <summary>
    ''' "306" is 441 and "306.01" is 442, the last member before "400" at 443.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("306")>  _
    Item306
    <System.Xml.Serialization.XmlEnumAttribute("306.01")>  _
    Item30601
    ''' <summary>
    ''' "400" is 443 and has no sub code of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("400")>  _
    Item400
    ''' <summary>
    ''' "401" is 444 and its 38 sub codes run from 445 to 482, the longest run before "500".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("401")>  _
    Item401
    ''' <summary>
    ''' "401.01" is 445. Within this group the sub number is the value minus 444.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("401.01")>  _
    Item40101
    <System.Xml.Serialization.XmlEnumAttribute("401.02")>  _
    Item40102
    <System.Xml.Serialization.XmlEnumAttribute("401.03")>  _
    Item40103
    <System.Xml.Serialization.XmlEnumAttribute("401.04")>  _
    Item40104
    <System.Xml.Serialization.XmlEnumAttribute("401.05")>  _
    Item40105
    <System.Xml.Serialization.XmlEnumAttribute("401.06")>  _
    Item40106
    <System.Xml.Serialization.XmlEnumAttribute("401.07")>  _
    Item40107
    <System.Xml.Serialization.XmlEnumAttribute("401.08")>  _
    Item40108
    <System.Xml.Serialization.XmlEnumAttribute("401.09")>  _
    Item40109
    ''' <summary>
    ''' "401.10" is 445 + 9 = 454.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("401.10")>  _
    Item40110
    <System.Xml.Serialization.XmlEnumAttribute("401.11")>  _
    Item40111
    <System.Xml.Serialization.XmlEnumAttribute("401.12")>  _
    Item40112
    <System.Xml.Serialization.XmlEnumAttribute("401.13")>  _
    Item40113
    <System.Xml.Serialization.XmlEnumAttribute("401.14")>  _
    Item40114
    <System.Xml.Serialization.XmlEnumAttribute("401.15")>  _
    Item40115
    <System.Xml.Serialization.XmlEnumAttribute("401.16")>  _
    Item40116
    <System.Xml.Serialization.XmlEnumAttribute("401.17")>  _
    Item40117
    <System.Xml.Serialization.XmlEnumAttribute("401.18")>  _
    Item40118
    <System.Xml.Serialization.XmlEnumAttribute("401.19")>  _
    Item40119
    <System.Xml.Serialization.XmlEnumAttribute("401.20")>  _
    Item40120
    <System.Xml.Serialization.XmlEnumAttribute("401.21")>  _
    Item40121
    <System.Xml.Serialization.XmlEnumAttribute("401.22")>  _
    Item40122
    <System.Xml.Serialization.XmlEnumAttribute("401.23")>  _
    Item40123
    <System.Xml.Serialization.XmlEnumAttribute("401.24")>  _
    Item40124
    <System.Xml.Serialization.XmlEnumAttribute("401.25")>  _
    Item40125
    <System.Xml.Serialization.XmlEnumAttribute("401.26")>  _
    Item40126
    <System.Xml.Serialization.XmlEnumAttribute("401.27")>  _
    Item40127
    <System.Xml.Serialization.XmlEnumAttribute("401.28")>  _
    Item40128
    <System.Xml.Serialization.XmlEnumAttribute("401.29")>  _
    Item40129
    ''' <summary>
    ''' "401.30" is 445 + 29 = 474. Like every sub code here it keeps both digits, so "401.3" in a
    ''' file fails to read.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("401.30")>  _
    Item40130
    <System.Xml.Serialization.XmlEnumAttribute("401.31")>  _
    Item40131
    <System.Xml.Serialization.XmlEnumAttribute("401.32")>  _
    Item40132
    <System.Xml.Serialization.XmlEnumAttribute("401.33")>  _
    Item40133
    <System.Xml.Serialization.XmlEnumAttribute("401.34")>  _
    Item40134
    <System.Xml.Serialization.XmlEnumAttribute("401.35")>  _
    Item40135
    <System.Xml.Serialization.XmlEnumAttribute("401.36")>  _
    Item40136
    <System.Xml.Serialization.XmlEnumAttribute("401.37")>  _
    Item40137
    ''' <summary>
    ''' "401.38" is 482, the last sub code of "401".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("401.38")>  _
    Item40138
    ''' <summary>
    ''' "402" is 483 and its four sub codes run from 484 to 487.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("402")>  _
    Item402
    <System.Xml.Serialization.XmlEnumAttribute("402.01")>  _
    Item40201
    <System.Xml.Serialization.XmlEnumAttribute("402.02")>  _
    Item40202
    <System.Xml.Serialization.XmlEnumAttribute("402.03")>  _
    Item40203
    <System.Xml.Serialization.XmlEnumAttribute("402.04")>  _
    Item40204
    ''' <summary>
    ''' "403" is 488 and its five sub codes run from 489 to 493. "500" follows at 494.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("403")>  _
    Item403
    <System.Xml.Serialization.XmlEnumAttribute("403.01")>  _
    Item40301
    <System.Xml.Serialization.XmlEnumAttribute("403.02")>  _
    Item40302
    <System.Xml.Serialization.XmlEnumAttribute("403.03")>  _
    Item40303
    <System.Xml.Serialization.XmlEnumAttribute("403.04")>  _
    Item40304
    <System.Xml.Serialization.XmlEnumAttribute("403.05")>  _
    Item40305
    ''' <summary>
    ''' "500" is 494 and has no sub code of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("500")>  _
    Item500
    ''' <summary>
    ''' "501" is 495 and its eight sub codes run from 496 to 503.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("501")>  _
    Item501
    <System.Xml.Serialization.XmlEnumAttribute("501.01")>  _
    Item50101
    <System.Xml.Serialization.XmlEnumAttribute("501.02")>  _
    Item50102
    <System.Xml.Serialization.XmlEnumAttribute("501.03")>  _
    Item50103
    <System.Xml.Serialization.XmlEnumAttribute("501.04")>  _
    Item50104
    ''' <summary>
    ''' "501.05" is 496 + 4 = 500. Enum.Parse of "500" returns this member, not Item500, which is
    ''' 494.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("501.05")>  _
    Item50105
    <System.Xml.Serialization.XmlEnumAttribute("501.06")>  _
    Item50106
    <System.Xml.Serialization.XmlEnumAttribute("501.07")>  _
    Item50107
    <System.Xml.Serialization.XmlEnumAttribute("501.08")>  _
    Item50108
    ''' <summary>
    ''' "502" is 504 and its four sub codes run from 505 to 508.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("502")>  _
    Item502
    <System.Xml.Serialization.XmlEnumAttribute("502.01")>  _
    Item50201
    <System.Xml.Serialization.XmlEnumAttribute("502.02")>  _
    Item50202
    <System.Xml.Serialization.XmlEnumAttribute("502.03")>  _
    Item50203
    <System.Xml.Serialization.XmlEnumAttribute("502.04")>  _
    Item50204
    ''' <summary>
    ''' "503" is 509 and "503.01" is 510.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("503")>  _
    Item503
    <System.Xml.Serialization.XmlEnumAttribute("503.01")>  _
    Item50301
    ''' <summary>
    ''' "504" is 511 and its 25 sub codes run from 512 to 536.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("504")>  _
    Item504
    ''' <summary>
    ''' "504.01" is 512. Within this group the sub number is the value minus 511.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("504.01")>  _
    Item50401
    <System.Xml.Serialization.XmlEnumAttribute("504.02")>  _
    Item50402
    <System.Xml.Serialization.XmlEnumAttribute("504.03")>  _
    Item50403
    <System.Xml.Serialization.XmlEnumAttribute("504.04")>  _
    Item50404
    <System.Xml.Serialization.XmlEnumAttribute("504.05")>  _
    Item50405
    <System.Xml.Serialization.XmlEnumAttribute("504.06")>  _
    Item50406
    <System.Xml.Serialization.XmlEnumAttribute("504.07")>  _
    Item50407
    <System.Xml.Serialization.XmlEnumAttribute("504.08")>  _
    Item50408
    <System.Xml.Serialization.XmlEnumAttribute("504.09")>  _
    Item50409
    <System.Xml.Serialization.XmlEnumAttribute("504.10")>  _
    Item50410
    <System.Xml.Serialization.XmlEnumAttribute("504.11")>  _
    Item50411
    <System.Xml.Serialization.XmlEnumAttribute("504.12")>  _
    Item50412
    <System.Xml.Serialization.XmlEnumAttribute("504.13")>  _
    Item50413
    <System.Xml.Serialization.XmlEnumAttribute("504.14")>  _
    Item50414
    <System.Xml.Serialization.XmlEnumAttribute("504.15")>  _
    Item50415
    <System.Xml.Serialization.XmlEnumAttribute("504.16")>  _
    Item50416
    <System.Xml.Serialization.XmlEnumAttribute("504.17")>  _
    Item50417
    <System.Xml.Serialization.XmlEnumAttribute("504.18")>  _
    Item50418
    <System.Xml.Serialization.XmlEnumAttribute("504.19")>  _
    Item50419
    <System.Xml.Serialization.XmlEnumAttribute("504.20")>  _
    Item50420
    <System.Xml.Serialization.XmlEnumAttribute("504.21")>  _
    Item50421
    <System.Xml.Serialization.XmlEnumAttribute("504.22")>  _
    Item50422
    <System.Xml.Serialization.XmlEnumAttribute("504.23")>  _
    Item50423
    <System.Xml.Serialization.XmlEnumAttribute("504.24")>  _
    Item50424
    ''' <summary>
    ''' "504.25" is 536, the last sub code of "504".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("504.25")>  _
    Item50425
    ''' <summary>
    ''' "505" is 537 and its two sub codes are 538 and 539, the last members before "600" at 540.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("505")>  _
    Item505
    <System.Xml.Serialization.XmlEnumAttribute("505.01")>  _
    Item50501
    <System.Xml.Serialization.XmlEnumAttribute("505.02")>  _
    Item50502
    ''' <summary>
    ''' "600" is 540 and has no sub code of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("600")>  _
    Item600
    ''' <summary>
    ''' "601" is 541 and its 84 sub codes run from 542 to 625. Even the longest runs stay within
    ''' two digits after the dot, so the text sort still holds.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("601")>  _
    Item601
    ''' <summary>
    ''' "601.01" is 542. Within this group the sub number is the value minus 541.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("601.01")>  _
    Item60101
    <System.Xml.Serialization.XmlEnumAttribute("601.02")>  _
    Item60102
    <System.Xml.Serialization.XmlEnumAttribute("601.03")>  _
    Item60103
    <System.Xml.Serialization.XmlEnumAttribute("601.04")>  _
    Item60104
    <System.Xml.Serialization.XmlEnumAttribute("601.05")>  _
    Item60105
    <System.Xml.Serialization.XmlEnumAttribute("601.06")>  _
    Item60106
    <System.Xml.Serialization.XmlEnumAttribute("601.07")>  _
    Item60107
    <System.Xml.Serialization.XmlEnumAttribute("601.08")>  _
    Item60108
    <System.Xml.Serialization.XmlEnumAttribute("601.09")>  _
    Item60109
    <System.Xml.Serialization.XmlEnumAttribute("601.10")>  _
    Item60110
    <System.Xml.Serialization.XmlEnumAttribute("601.11")>  _
    Item60111
    <System.Xml.Serialization.XmlEnumAttribute("601.12")>  _
    Item60112
    <System.Xml.Serialization.XmlEnumAttribute("601.13")>  _
    Item60113
    <System.Xml.Serialization.XmlEnumAttribute("601.14")>  _
    Item60114
    <System.Xml.Serialization.XmlEnumAttribute("601.15")>  _
    Item60115
    <System.Xml.Serialization.XmlEnumAttribute("601.16")>  _
    Item60116
    <System.Xml.Serialization.XmlEnumAttribute("601.17")>  _
    Item60117
    <System.Xml.Serialization.XmlEnumAttribute("601.18")>  _
    Item60118
    <System.Xml.Serialization.XmlEnumAttribute("601.19")>  _
    Item60119
    <System.Xml.Serialization.XmlEnumAttribute("601.20")>  _
    Item60120
    <System.Xml.Serialization.XmlEnumAttribute("601.21")>  _
    Item60121
    <System.Xml.Serialization.XmlEnumAttribute("601.22")>  _
    Item60122
    <System.Xml.Serialization.XmlEnumAttribute("601.23")>  _
    Item60123
    <System.Xml.Serialization.XmlEnumAttribute("601.24")>  _
    Item60124
    <System.Xml.Serialization.XmlEnumAttribute("601.25")>  _
    Item60125
    <System.Xml.Serialization.XmlEnumAttribute("601.26")>  _
    Item60126
    <System.Xml.Serialization.XmlEnumAttribute("601.27")>  _
    Item60127
    <System.Xml.Serialization.XmlEnumAttribute("601.28")>  _
    Item60128
    <System.Xml.Serialization.XmlEnumAttribute("601.29")>  _
    Item60129
    ''' <summary>
    ''' "601.30" is 542 + 29 = 571.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("601.30")>  _
    Item60130
    <System.Xml.Serialization.XmlEnumAttribute("601.31")>  _
    Item60131
    <System.Xml.Serialization.XmlEnumAttribute("601.32")>  _
    Item60132
    <System.Xml.Serialization.XmlEnumAttribute("601.33")>  _
    Item60133
    <System.Xml.Serialization.XmlEnumAttribute("601.34")>  _
    Item60134
    <System.Xml.Serialization.XmlEnumAttribute("601.35")>  _
    Item60135
    <System.Xml.Serialization.XmlEnumAttribute("601.36")>  _
    Item60136
    <System.Xml.Serialization.XmlEnumAttribute("601.37")>  _
    Item60137
    <System.Xml.Serialization.XmlEnumAttribute("601.38")>  _
    Item60138
    <System.Xml.Serialization.XmlEnumAttribute("601.39")>  _
    Item60139
    <System.Xml.Serialization.XmlEnumAttribute("601.40")>  _
    Item60140
    <System.Xml.Serialization.XmlEnumAttribute("601.41")>  _
    Item60141
    <System.Xml.Serialization.XmlEnumAttribute("601.42")>  _
    Item60142
    <System.Xml.Serialization.XmlEnumAttribute("601.43")>  _
    Item60143
    <System.Xml.Serialization.XmlEnumAttribute("601.44")>  _
    Item60144
    <System.Xml.Serialization.XmlEnumAttribute("601.45")>  _
    Item60145
    <System.Xml.Serialization.XmlEnumAttribute("601.46")>  _
    Item60146
    <System.Xml.Serialization.XmlEnumAttribute("601.47")>  _
    Item60147
    <System.Xml.Serialization.XmlEnumAttribute("601.48")>  _
    Item60148
    <System.Xml.Serialization.XmlEnumAttribute("601.49")>  _
    Item60149
    <System.Xml.Serialization.XmlEnumAttribute("601.50")>  _
    Item60150
    <System.Xml.Serialization.XmlEnumAttribute("601.51")>  _
    Item60151
    <System.Xml.Serialization.XmlEnumAttribute("601.52")>  _
    Item60152
    <System.Xml.Serialization.XmlEnumAttribute("601.53")>  _
    Item60153
    <System.Xml.Serialization.XmlEnumAttribute("601.54")>  _
    Item60154
    <System.Xml.Serialization.XmlEnumAttribute("601.55")>  _
    Item60155
    <System.Xml.Serialization.XmlEnumAttribute("601.56")>  _
    Item60156
    <System.Xml.Serialization.XmlEnumAttribute("601.57")>  _
    Item60157
    <System.Xml.Serialization.XmlEnumAttribute("601.58")>  _
    Item60158
    ''' <summary>
    ''' "601.59" is 542 + 58 = 600. Enum.Parse of "600" returns this member, not Item600, which is
    ''' 540.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("601.59")>  _
    Item60159
    <System.Xml.Serialization.XmlEnumAttribute("601.60")>  _
    Item60160
    <System.Xml.Serialization.XmlEnumAttribute("601.61")>  _
    Item60161
    <System.Xml.Serialization.XmlEnumAttribute("601.62")>  _
    Item60162
    <System.Xml.Serialization.XmlEnumAttribute("601.63")>  _
    Item60163
    <System.Xml.Serialization.XmlEnumAttribute("601.64")>  _
    Item60164
    <System.Xml.Serialization.XmlEnumAttribute("601.65")>  _
    Item60165
    <System.Xml.Serialization.XmlEnumAttribute("601.66")>  _
    Item60166
    <System.Xml.Serialization.XmlEnumAttribute("601.67")>  _
    Item60167
    <System.Xml.Serialization.XmlEnumAttribute("601.68")>  _
    Item60168
    <System.Xml.Serialization.XmlEnumAttribute("601.69")>  _
    Item60169
    <System.Xml.Serialization.XmlEnumAttribute("601.70")>  _
    Item60170
    <System.Xml.Serialization.XmlEnumAttribute("601.71")>  _
    Item60171
    <System.Xml.Serialization.XmlEnumAttribute("601.72")>  _
    Item60172
    <System.Xml.Serialization.XmlEnumAttribute("601.73")>  _
    Item60173
    <System.Xml.Serialization.XmlEnumAttribute("601.74")>  _
    Item60174
    <System.Xml.Serialization.XmlEnumAttribute("601.75")>  _
    Item60175
    <System.Xml.Serialization.XmlEnumAttribute("601.76")>  _
    Item60176
    <System.Xml.Serialization.XmlEnumAttribute("601.77")>  _
    Item60177
    <System.Xml.Serialization.XmlEnumAttribute("601.78")>  _
    Item60178
    <System.Xml.Serialization.XmlEnumAttribute("601.79")>  _
    Item60179
    <System.Xml.Serialization.XmlEnumAttribute("601.80")>  _
    Item60180
    <System.Xml.Serialization.XmlEnumAttribute("601.81")>  _
    Item60181
    <System.Xml.Serialization.XmlEnumAttribute("601.82")>  _
    Item60182
    <System.Xml.Serialization.XmlEnumAttribute("601.83")>  _
    Item60183
    ''' <summary>
    ''' "601.84" is 625, the last sub code of "601". "602" follows at 626.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("601.84")>  _
    Item60184
    ''' <summary>
    ''' "602" is 626 and its 84 sub codes run from 627 to 710.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("602")>  _
    Item602
    ''' <summary>
    ''' "602.01" is 627. Within this group the sub number is the value minus 626.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("602.01")>  _
    Item60201
    <System.Xml.Serialization.XmlEnumAttribute("602.02")>  _
    Item60202
    <System.Xml.Serialization.XmlEnumAttribute("602.03")>  _
    Item60203
    <System.Xml.Serialization.XmlEnumAttribute("602.04")>  _
    Item60204
    <System.Xml.Serialization.XmlEnumAttribute("602.05")>  _
    Item60205
    <System.Xml.Serialization.XmlEnumAttribute("602.06")>  _
    Item60206
    <System.Xml.Serialization.XmlEnumAttribute("602.07")>  _
    Item60207
    <System.Xml.Serialization.XmlEnumAttribute("602.08")>  _
    Item60208
    <System.Xml.Serialization.XmlEnumAttribute("602.09")>  _
    Item60209
    <System.Xml.Serialization.XmlEnumAttribute("602.10")>  _
    Item60210
    <System.Xml.Serialization.XmlEnumAttribute("602.11")>  _
    Item60211
    <System.Xml.Serialization.XmlEnumAttribute("602.12")>  _
    Item60212
    <System.Xml.Serialization.XmlEnumAttribute("602.13")>  _
    Item60213
    <System.Xml.Serialization.XmlEnumAttribute("602.14")>  _
    Item60214
    <System.Xml.Serialization.XmlEnumAttribute("602.15")>  _
    Item60215
    <System.Xml.Serialization.XmlEnumAttribute("602.16")>  _
    Item60216
    <System.Xml.Serialization.XmlEnumAttribute("602.17")>  _
    Item60217
    <System.Xml.Serialization.XmlEnumAttribute("602.18")>  _
    Item60218
    <System.Xml.Serialization.XmlEnumAttribute("602.19")>  _
    Item60219
    <System.Xml.Serialization.XmlEnumAttribute("602.20")>  _
    Item60220
    <System.Xml.Serialization.XmlEnumAttribute("602.21")>  _
    Item60221
    <System.Xml.Serialization.XmlEnumAttribute("602.22")>  _
    Item60222
    <System.Xml.Serialization.XmlEnumAttribute("602.23")>  _
    Item60223
    <System.Xml.Serialization.XmlEnumAttribute("602.24")>  _
    Item60224
    <System.Xml.Serialization.XmlEnumAttribute("602.25")>  _
    Item60225
    <System.Xml.Serialization.XmlEnumAttribute("602.26")>  _
    Item60226
    <System.Xml.Serialization.XmlEnumAttribute("602.27")>  _
    Item60227
    <System.Xml.Serialization.XmlEnumAttribute("602.28")>  _
    Item60228
    <System.Xml.Serialization.XmlEnumAttribute("602.29")>  _
    Item60229
    <System.Xml.Serialization.XmlEnumAttribute("602.30")>  _
    Item60230
    <System.Xml.Serialization.XmlEnumAttribute("602.31")>  _
    Item60231
    <System.Xml.Serialization.XmlEnumAttribute("602.32")>  _
    Item60232
    <System.Xml.Serialization.XmlEnumAttribute("602.33")>  _
    Item60233
    <System.Xml.Serialization.XmlEnumAttribute("602.34")>  _
    Item60234
    <System.Xml.Serialization.XmlEnumAttribute("602.35")>  _
    Item60235
    <System.Xml.Serialization.XmlEnumAttribute("602.36")>  _
    Item60236
    <System.Xml.Serialization.XmlEnumAttribute("602.37")>  _
    Item60237
    <System.Xml.Serialization.XmlEnumAttribute("602.38")>  _
    Item60238
    <System.Xml.Serialization.XmlEnumAttribute("602.39")>  _
    Item60239
    <System.Xml.Serialization.XmlEnumAttribute("602.40")>  _
    Item60240
    <System.Xml.Serialization.XmlEnumAttribute("602.41")>  _
    Item60241
    <System.Xml.Serialization.XmlEnumAttribute("602.42")>  _
    Item60242
    <System.Xml.Serialization.XmlEnumAttribute("602.43")>  _
    Item60243
    <System.Xml.Serialization.XmlEnumAttribute("602.44")>  _
    Item60244
    <System.Xml.Serialization.XmlEnumAttribute("602.45")>  _
    Item60245
    <System.Xml.Serialization.XmlEnumAttribute("602.46")>  _
    Item60246
    <System.Xml.Serialization.XmlEnumAttribute("602.47")>  _
    Item60247
    <System.Xml.Serialization.XmlEnumAttribute("602.48")>  _
    Item60248
    <System.Xml.Serialization.XmlEnumAttribute("602.49")>  _
    Item60249
    <System.Xml.Serialization.XmlEnumAttribute("602.50")>  _
    Item60250
    <System.Xml.Serialization.XmlEnumAttribute("602.51")>  _
    Item60251
    <System.Xml.Serialization.XmlEnumAttribute("602.52")>  _
    Item60252
    <System.Xml.Serialization.XmlEnumAttribute("602.53")>  _
    Item60253
    <System.Xml.Serialization.XmlEnumAttribute("602.54")>  _
    Item60254
    <System.Xml.Serialization.XmlEnumAttribute("602.55")>  _
    Item60255
    <System.Xml.Serialization.XmlEnumAttribute("602.56")>  _
    Item60256
    <System.Xml.Serialization.XmlEnumAttribute("602.57")>  _
    Item60257
    <System.Xml.Serialization.XmlEnumAttribute("602.58")>  _
    Item60258
    <System.Xml.Serialization.XmlEnumAttribute("602.59")>  _
    Item60259
    <System.Xml.Serialization.XmlEnumAttribute("602.60")>  _
    Item60260
    <System.Xml.Serialization.XmlEnumAttribute("602.61")>  _
    Item60261
    <System.Xml.Serialization.XmlEnumAttribute("602.62")>  _
    Item60262
    <System.Xml.Serialization.XmlEnumAttribute("602.63")>  _
    Item60263
    <System.Xml.Serialization.XmlEnumAttribute("602.64")>  _
    Item60264
    <System.Xml.Serialization.XmlEnumAttribute("602.65")>  _
    Item60265
    <System.Xml.Serialization.XmlEnumAttribute("602.66")>  _
    Item60266
    <System.Xml.Serialization.XmlEnumAttribute("602.67")>  _
    Item60267
    <System.Xml.Serialization.XmlEnumAttribute("602.68")>  _
    Item60268
    <System.Xml.Serialization.XmlEnumAttribute("602.69")>  _
    Item60269
    <System.Xml.Serialization.XmlEnumAttribute("602.70")>  _
    Item60270
    <System.Xml.Serialization.XmlEnumAttribute("602.71")>  _
    Item60271
    <System.Xml.Serialization.XmlEnumAttribute("602.72")>  _
    Item60272
    <System.Xml.Serialization.XmlEnumAttribute("602.73")>  _
    Item60273
    ''' <summary>
    ''' "602.74" is 627 + 73 = 700. Enum.Parse of "700" returns this member, not Item700, which is
    ''' 954.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("602.74")>  _
    Item60274
    <System.Xml.Serialization.XmlEnumAttribute("602.75")>  _
    Item60275
    <System.Xml.Serialization.XmlEnumAttribute("602.76")>  _
    Item60276
    <System.Xml.Serialization.XmlEnumAttribute("602.77")>  _
    Item60277
    <System.Xml.Serialization.XmlEnumAttribute("602.78")>  _
    Item60278
    <System.Xml.Serialization.XmlEnumAttribute("602.79")>  _
    Item60279
    <System.Xml.Serialization.XmlEnumAttribute("602.80")>  _
    Item60280
    <System.Xml.Serialization.XmlEnumAttribute("602.81")>  _
    Item60281
    <System.Xml.Serialization.XmlEnumAttribute("602.82")>  _
    Item60282
    <System.Xml.Serialization.XmlEnumAttribute("602.83")>  _
    Item60283
    ''' <summary>
    ''' "602.84" is 710, the last sub code of "602".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("602.84")>  _
    Item60284
    ''' <summary>
    ''' "603" is 711 and its 82 sub codes run from 712 to 793.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("603")>  _
    Item603
    ''' <summary>
    ''' "603.01" is 712. Within this group the sub number is the value minus 711.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("603.01")>  _
    Item60301
    <System.Xml.Serialization.XmlEnumAttribute("603.02")>  _
    Item60302
    <System.Xml.Serialization.XmlEnumAttribute("603.03")>  _
    Item60303
    <System.Xml.Serialization.XmlEnumAttribute("603.04")>  _
    Item60304
    <System.Xml.Serialization.XmlEnumAttribute("603.05")>  _
    Item60305
    <System.Xml.Serialization.XmlEnumAttribute("603.06")>  _
    Item60306
    <System.Xml.Serialization.XmlEnumAttribute("603.07")>  _
    Item60307
    <System.Xml.Serialization.XmlEnumAttribute("603.08")>  _
    Item60308
    <System.Xml.Serialization.XmlEnumAttribute("603.09")>  _
    Item60309
    <System.Xml.Serialization.XmlEnumAttribute("603.10")>  _
    Item60310
    <System.Xml.Serialization.XmlEnumAttribute("603.11")>  _
    Item60311
    <System.Xml.Serialization.XmlEnumAttribute("603.12")>  _
    Item60312
    <System.Xml.Serialization.XmlEnumAttribute("603.13")>  _
    Item60313
    <System.Xml.Serialization.XmlEnumAttribute("603.14")>  _
    Item60314
    <System.Xml.Serialization.XmlEnumAttribute("603.15")>  _
    Item60315
    <System.Xml.Serialization.XmlEnumAttribute("603.16")>  _
    Item60316
    <System.Xml.Serialization.XmlEnumAttribute("603.17")>  _
    Item60317
    <System.Xml.Serialization.XmlEnumAttribute("603.18")>  _
    Item60318
    <System.Xml.Serialization.XmlEnumAttribute("603.19")>  _
    Item60319
    <System.Xml.Serialization.XmlEnumAttribute("603.20")>  _
    Item60320
    <System.Xml.Serialization.XmlEnumAttribute("603.21")>  _
    Item60321
    <System.Xml.Serialization.XmlEnumAttribute("603.22")>  _
    Item60322
    <System.Xml.Serialization.XmlEnumAttribute("603.23")>  _
    Item60323
    <System.Xml.Serialization.XmlEnumAttribute("603.24")>  _
    Item60324
    <System.Xml.Serialization.XmlEnumAttribute("603.25")>  _
    Item60325
    <System.Xml.Serialization.XmlEnumAttribute("603.26")>  _
    Item60326
    <System.Xml.Serialization.XmlEnumAttribute("603.27")>  _
    Item60327
    <System.Xml.Serialization.XmlEnumAttribute("603.28")>  _
    Item60328
    <System.Xml.Serialization.XmlEnumAttribute("603.29")>  _
    Item60329
    <System.Xml.Serialization.XmlEnumAttribute("603.30")>  _
    Item60330
    <System.Xml.Serialization.XmlEnumAttribute("603.31")>  _
    Item60331
    <System.Xml.Serialization.XmlEnumAttribute("603.32")>  _
    Item60332
    <System.Xml.Serialization.XmlEnumAttribute("603.33")>  _
    Item60333
    <System.Xml.Serialization.XmlEnumAttribute("603.34")>  _
    Item60334
    <System.Xml.Serialization.XmlEnumAttribute("603.35")>  _
    Item60335
    <System.Xml.Serialization.XmlEnumAttribute("603.36")>  _
    Item60336
    <System.Xml.Serialization.XmlEnumAttribute("603.37")>  _
    Item60337
    <System.Xml.Serialization.XmlEnumAttribute("603.38")>  _
    Item60338
    <System.Xml.Serialization.XmlEnumAttribute("603.39")>  _
    Item60339
    <System.Xml.Serialization.XmlEnumAttribute("603.40")>  _
    Item60340
    <System.Xml.Serialization.XmlEnumAttribute("603.41")>  _
    Item60341
    <System.Xml.Serialization.XmlEnumAttribute("603.42")>  _
    Item60342
    <System.Xml.Serialization.XmlEnumAttribute("603.43")>  _
    Item60343
    <System.Xml.Serialization.XmlEnumAttribute("603.44")>  _
    Item60344
    <System.Xml.Serialization.XmlEnumAttribute("603.45")>  _
    Item60345
    <System.Xml.Serialization.XmlEnumAttribute("603.46")>  _
    Item60346
    <System.Xml.Serialization.XmlEnumAttribute("603.47")>  _
    Item60347
    <System.Xml.Serialization.XmlEnumAttribute("603.48")>  _
    Item60348
    <System.Xml.Serialization.XmlEnumAttribute("603.49")>  _
    Item60349
    <System.Xml.Serialization.XmlEnumAttribute("603.50")>  _
    Item60350
    <System.Xml.Serialization.XmlEnumAttribute("603.51")>  _
    Item60351
    <System.Xml.Serialization.XmlEnumAttribute("603.52")>  _
    Item60352
    <System.Xml.Serialization.XmlEnumAttribute("603.53")>  _
    Item60353
    <System.Xml.Serialization.XmlEnumAttribute("603.54")>  _
    Item60354
    <System.Xml.Serialization.XmlEnumAttribute("603.55")>  _
    Item60355
    <System.Xml.Serialization.XmlEnumAttribute("603.56")>  _
    Item60356
    <System.Xml.Serialization.XmlEnumAttribute("603.57")>  _
    Item60357
    <System.Xml.Serialization.XmlEnumAttribute("603.58")>  _
    Item60358
    <System.Xml.Serialization.XmlEnumAttribute("603.59")>  _
    Item60359
    <System.Xml.Serialization.XmlEnumAttribute("603.60")>  _
    Item60360
    <System.Xml.Serialization.XmlEnumAttribute("603.61")>  _
    Item60361
    <System.Xml.Serialization.XmlEnumAttribute("603.62")>  _
    Item60362
    <System.Xml.Serialization.XmlEnumAttribute("603.63")>  _
    Item60363
    <System.Xml.Serialization.XmlEnumAttribute("603.64")>  _
    Item60364
    <System.Xml.Serialization.XmlEnumAttribute("603.65")>  _
    Item60365
    <System.Xml.Serialization.XmlEnumAttribute("603.66")>  _
    Item60366
    <System.Xml.Serialization.XmlEnumAttribute("603.67")>  _
    Item60367
    <System.Xml.Serialization.XmlEnumAttribute("603.68")>  _
    Item60368
    <System.Xml.Serialization.XmlEnumAttribute("603.69")>  _
    Item60369
    <System.Xml.Serialization.XmlEnumAttribute("603.70")>  _
    Item60370
    <System.Xml.Serialization.XmlEnumAttribute("603.71")>  _
    Item60371
    <System.Xml.Serialization.XmlEnumAttribute("603.72")>  _
    Item60372
    <System.Xml.Serialization.XmlEnumAttribute("603.73")>  _
    Item60373
    <System.Xml.Serialization.XmlEnumAttribute("603.74")>  _
    Item60374
    <System.Xml.Serialization.XmlEnumAttribute("603.75")>  _
    Item60375
    <System.Xml.Serialization.XmlEnumAttribute("603.76")>  _
    Item60376
    <System.Xml.Serialization.XmlEnumAttribute("603.77")>  _
    Item60377
    <System.Xml.Serialization.XmlEnumAttribute("603.78")>  _
    Item60378
    <System.Xml.Serialization.XmlEnumAttribute("603.79")>  _
    Item60379
    <System.Xml.Serialization.XmlEnumAttribute("603.80")>  _
    Item60380
    <System.Xml.Serialization.XmlEnumAttribute("603.81")>  _
    Item60381
    ''' <summary>
    ''' "603.82" is 793, the last sub code of "603".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("603.82")>  _
    Item60382
    ''' <summary>
    ''' "604" is 794 and its 82 sub codes run from 795 to 876.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("604")>  _
    Item604
    ''' <summary>
    ''' "604.01" is 795. Within this group the sub number is the value minus 794.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("604.01")>  _
    Item60401
    <System.Xml.Serialization.XmlEnumAttribute("604.02")>  _
    Item60402
    <System.Xml.Serialization.XmlEnumAttribute("604.03")>  _
    Item60403
    <System.Xml.Serialization.XmlEnumAttribute("604.04")>  _
    Item60404
    <System.Xml.Serialization.XmlEnumAttribute("604.05")>  _
    Item60405
    ''' <summary>
    ''' "604.06" is 795 + 5 = 800. Enum.Parse of "800" returns this member, not Item800, which is
    ''' 1024.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("604.06")>  _
    Item60406
    <System.Xml.Serialization.XmlEnumAttribute("604.07")>  _
    Item60407
    <System.Xml.Serialization.XmlEnumAttribute("604.08")>  _
    Item60408
    <System.Xml.Serialization.XmlEnumAttribute("604.09")>  _
    Item60409
    <System.Xml.Serialization.XmlEnumAttribute("604.10")>  _
    Item60410
    <System.Xml.Serialization.XmlEnumAttribute("604.11")>  _
    Item60411
    <System.Xml.Serialization.XmlEnumAttribute("604.12")>  _
    Item60412
    <System.Xml.Serialization.XmlEnumAttribute("604.13")>  _
    Item60413
    <System.Xml.Serialization.XmlEnumAttribute("604.14")>  _
    Item60414
    <System.Xml.Serialization.XmlEnumAttribute("604.15")>  _
    Item60415
    <System.Xml.Serialization.XmlEnumAttribute("604.16")>  _
    Item60416
    <System.Xml.Serialization.XmlEnumAttribute("604.17")>  _
    Item60417
    <System.Xml.Serialization.XmlEnumAttribute("604.18")>  _
    Item60418
    <System.Xml.Serialization.XmlEnumAttribute("604.19")>  _
    Item60419
    <System.Xml.Serialization.XmlEnumAttribute("604.20")>  _
    Item60420
    <System.Xml.Serialization.XmlEnumAttribute("604.21")>  _
    Item60421
    <System.Xml.Serialization.XmlEnumAttribute("604.22")>  _
    Item60422
    <System.Xml.Serialization.XmlEnumAttribute("604.23")>  _
    Item60423
    <System.Xml.Serialization.XmlEnumAttribute("604.24")>  _
    Item60424
    <System.Xml.Serialization.XmlEnumAttribute("604.25")>  _
    Item60425
    <System.Xml.Serialization.XmlEnumAttribute("604.26")>  _
    Item60426
    <System.Xml.Serialization.XmlEnumAttribute("604.27")>  _
    Item60427
    <System.Xml.Serialization.XmlEnumAttribute("604.28")>  _
    Item60428
    <System.Xml.Serialization.XmlEnumAttribute("604.29")>  _
    Item60429
    <System.Xml.Serialization.XmlEnumAttribute("604.30")>  _
    Item60430
    <System.Xml.Serialization.XmlEnumAttribute("604.31")>  _
    Item60431
    <System.Xml.Serialization.XmlEnumAttribute("604.32")>  _
    Item60432
    <System.Xml.Serialization.XmlEnumAttribute("604.33")>  _
    Item60433
    <System.Xml.Serialization.XmlEnumAttribute("604.34")>  _
    Item60434
    <System.Xml.Serialization.XmlEnumAttribute("604.35")>  _
    Item60435
    <System.Xml.Serialization.XmlEnumAttribute("604.36")>  _
    Item60436
    <System.Xml.Serialization.XmlEnumAttribute("604.37")>  _
    Item60437
    <System.Xml.Serialization.XmlEnumAttribute("604.38")>  _
    Item60438
    <System.Xml.Serialization.XmlEnumAttribute("604.39")>  _
    Item60439
    <System.Xml.Serialization.XmlEnumAttribute("604.40")>  _
    Item60440
    <System.Xml.Serialization.XmlEnumAttribute("604.41")>  _
    Item60441
    <System.Xml.Serialization.XmlEnumAttribute("604.42")>  _
    Item60442
    <System.Xml.Serialization.XmlEnumAttribute("604.43")>  _
    Item60443
    <System.Xml.Serialization.XmlEnumAttribute("604.44")>  _
    Item60444
    <System.Xml.Serialization.XmlEnumAttribute("604.45")>  _
    Item60445
    <System.Xml.Serialization.XmlEnumAttribute("604.46")>  _
    Item60446
    <System.Xml.Serialization.XmlEnumAttribute("604.47")>  _
    Item60447
    <System.Xml.Serialization.XmlEnumAttribute("604.48")>  _
    Item60448
    <System.Xml.Serialization.XmlEnumAttribute("604.49")>  _
    Item60449
    <System.Xml.Serialization.XmlEnumAttribute("604.50")>  _
    Item60450
    <System.Xml.Serialization.XmlEnumAttribute("604.51")>  _
    Item60451
    <System.Xml.Serialization.XmlEnumAttribute("604.52")>  _
    Item60452
    <System.Xml.Serialization.XmlEnumAttribute("604.53")>  _
    Item60453
    <System.Xml.Serialization.XmlEnumAttribute("604.54")>  _
    Item60454
    <System.Xml.Serialization.XmlEnumAttribute("604.55")>  _
    Item60455
    <System.Xml.Serialization.XmlEnumAttribute("604.56")>  _
    Item60456
    <System.Xml.Serialization.XmlEnumAttribute("604.57")>  _
    Item60457
    <System.Xml.Serialization.XmlEnumAttribute("604.58")>  _
    Item60458
    <System.Xml.Serialization.XmlEnumAttribute("604.59")>  _
    Item60459
    <System.Xml.Serialization.XmlEnumAttribute("604.60")>  _
    Item60460
    <System.Xml.Serialization.XmlEnumAttribute("604.61")>  _
    Item60461
    <System.Xml.Serialization.XmlEnumAttribute("604.62")>  _
    Item60462
    <System.Xml.Serialization.XmlEnumAttribute("604.63")>  _
    Item60463
    <System.Xml.Serialization.XmlEnumAttribute("604.64")>  _
    Item60464
    <System.Xml.Serialization.XmlEnumAttribute("604.65")>  _
    Item60465
    <System.Xml.Serialization.XmlEnumAttribute("604.66")>  _
    Item60466
    <System.Xml.Serialization.XmlEnumAttribute("604.67")>  _
    Item60467
    <System.Xml.Serialization.XmlEnumAttribute("604.68")>  _
    Item60468
    <System.Xml.Serialization.XmlEnumAttribute("604.69")>  _
    Item60469
    <System.Xml.Serialization.XmlEnumAttribute("604.70")>  _
    Item60470
    <System.Xml.Serialization.XmlEnumAttribute("604.71")>  _
    Item60471
    <System.Xml.Serialization.XmlEnumAttribute("604.72")>  _
    Item60472
    <System.Xml.Serialization.XmlEnumAttribute("604.73")>  _
    Item60473
    <System.Xml.Serialization.XmlEnumAttribute("604.74")>  _
    Item60474
    <System.Xml.Serialization.XmlEnumAttribute("604.75")>  _
    Item60475
    <System.Xml.Serialization.XmlEnumAttribute("604.76")>  _
    Item60476
    <System.Xml.Serialization.XmlEnumAttribute("604.77")>  _
    Item60477
    <System.Xml.Serialization.XmlEnumAttribute("604.78")>  _
    Item60478
    <System.Xml.Serialization.XmlEnumAttribute("604.79")>  _
    Item60479
    <System.Xml.Serialization.XmlEnumAttribute("604.80")>  _
    Item60480
    <System.Xml.Serialization.XmlEnumAttribute("604.81")>  _
    Item60481
    ''' <summary>
    ''' "604.82" is 876, the last sub code of "604".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("604.82")>  _
    Item60482
    ''' <summary>
    ''' "605" is 877 and its 31 sub codes run from 878 to 908.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("605")>  _
    Item605
    ''' <summary>
    ''' "605.01" is 878. Within this group the sub number is the value minus 877.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("605.01")>  _
    Item60501
    <System.Xml.Serialization.XmlEnumAttribute("605.02")>  _
    Item60502
    <System.Xml.Serialization.XmlEnumAttribute("605.03")>  _
    Item60503
    <System.Xml.Serialization.XmlEnumAttribute("605.04")>  _
    Item60504
    <System.Xml.Serialization.XmlEnumAttribute("605.05")>  _
    Item60505
    <System.Xml.Serialization.XmlEnumAttribute("605.06")>  _
    Item60506
    <System.Xml.Serialization.XmlEnumAttribute("605.07")>  _
    Item60507
    <System.Xml.Serialization.XmlEnumAttribute("605.08")>  _
    Item60508
    <System.Xml.Serialization.XmlEnumAttribute("605.09")>  _
    Item60509
    <System.Xml.Serialization.XmlEnumAttribute("605.10")>  _
    Item60510
    <System.Xml.Serialization.XmlEnumAttribute("605.11")>  _
    Item60511
    <System.Xml.Serialization.XmlEnumAttribute("605.12")>  _
    Item60512
    <System.Xml.Serialization.XmlEnumAttribute("605.13")>  _
    Item60513
    <System.Xml.Serialization.XmlEnumAttribute("605.14")>  _
    Item60514
    <System.Xml.Serialization.XmlEnumAttribute("605.15")>  _
    Item60515
    <System.Xml.Serialization.XmlEnumAttribute("605.16")>  _
    Item60516
    <System.Xml.Serialization.XmlEnumAttribute("605.17")>  _
    Item60517
    <System.Xml.Serialization.XmlEnumAttribute("605.18")>  _
    Item60518
    <System.Xml.Serialization.XmlEnumAttribute("605.19")>  _
    Item60519
    <System.Xml.Serialization.XmlEnumAttribute("605.20")>  _
    Item60520
    <System.Xml.Serialization.XmlEnumAttribute("605.21")>  _
    Item60521
    <System.Xml.Serialization.XmlEnumAttribute("605.22")>  _
    Item60522
    ''' <summary>
    ''' "605.22" is 878 + 21 = 899. Enum.Parse of "899" returns this member, not Item899, which is
    ''' 1073.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("605.23")>  _
    Item60523
    <System.Xml.Serialization.XmlEnumAttribute("605.24")>  _
    Item60524
    <System.Xml.Serialization.XmlEnumAttribute("605.25")>  _
    Item60525
    <System.Xml.Serialization.XmlEnumAttribute("605.26")>  _
    Item60526
    <System.Xml.Serialization.XmlEnumAttribute("605.27")>  _
    Item60527
    <System.Xml.Serialization.XmlEnumAttribute("605.28")>  _
    Item60528
    <System.Xml.Serialization.XmlEnumAttribute("605.29")>  _
    Item60529
    <System.Xml.Serialization.XmlEnumAttribute("605.30")>  _
    Item60530
    ''' <summary>
    ''' "605.31" is 908, the last sub code of "605".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("605.31")>  _
    Item60531
    ''' <summary>
    ''' "606" is 909. From "606" to "610" each group has one sub code, so a group "6xx" in that
    ''' range is 909 + 2 * (xx - 6). For "610": 909 + 8 = 917, and "610.01" is 918.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("606")>  _
    Item606
    <System.Xml.Serialization.XmlEnumAttribute("606.01")>  _
    Item60601
    <System.Xml.Serialization.XmlEnumAttribute("607")>  _
    Item607
    <System.Xml.Serialization.XmlEnumAttribute("607.01")>  _
    Item60701
    <System.Xml.Serialization.XmlEnumAttribute("608")>  _
    Item608
    <System.Xml.Serialization.XmlEnumAttribute("608.01")>  _
    Item60801
    <System.Xml.Serialization.XmlEnumAttribute("609")>  _
    Item609
    <System.Xml.Serialization.XmlEnumAttribute("609.01")>  _
    Item60901
    <System.Xml.Serialization.XmlEnumAttribute("610")>  _
    Item610
    <System.Xml.Serialization.XmlEnumAttribute("610.01")>  _
    Item61001
    ''' <summary>
    ''' "611" is 919 and its two sub codes are 920 and 921.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("611")>  _
    Item611
    <System.Xml.Serialization.XmlEnumAttribute("611.01")>  _
    Item61101
    <System.Xml.Serialization.XmlEnumAttribute("611.02")>  _
    Item61102
    ''' <summary>
    ''' "612" is 922 and "612.01" is 923.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("612")>  _
    Item612
    <System.Xml.Serialization.XmlEnumAttribute("612.01")>  _
    Item61201
    ''' <summary>
    ''' "613" is 924 and its 18 sub codes run from 925 to 942.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("613")>  _
    Item613
    ''' <summary>
    ''' "613.01" is 925. Within this group the sub number is the value minus 924.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("613.01")>  _
    Item61301
    <System.Xml.Serialization.XmlEnumAttribute("613.02")>  _
    Item61302
    <System.Xml.Serialization.XmlEnumAttribute("613.03")>  _
    Item61303
    <System.Xml.Serialization.XmlEnumAttribute("613.04")>  _
    Item61304
    <System.Xml.Serialization.XmlEnumAttribute("613.05")>  _
    Item61305
    <System.Xml.Serialization.XmlEnumAttribute("613.06")>  _
    Item61306
    <System.Xml.Serialization.XmlEnumAttribute("613.07")>  _
    Item61307
    <System.Xml.Serialization.XmlEnumAttribute("613.08")>  _
    Item61308
    <System.Xml.Serialization.XmlEnumAttribute("613.09")>  _
    Item61309
    <System.Xml.Serialization.XmlEnumAttribute("613.10")>  _
    Item61310
    <System.Xml.Serialization.XmlEnumAttribute("613.11")>  _
    Item61311
    <System.Xml.Serialization.XmlEnumAttribute("613.12")>  _
    Item61312
    <System.Xml.Serialization.XmlEnumAttribute("613.13")>  _
    Item61313
    <System.Xml.Serialization.XmlEnumAttribute("613.14")>  _
    Item61314
    <System.Xml.Serialization.XmlEnumAttribute("613.15")>  _
    Item61315
    <System.Xml.Serialization.XmlEnumAttribute("613.16")>  _
    Item61316
    <System.Xml.Serialization.XmlEnumAttribute("613.17")>  _
    Item61317
    <System.Xml.Serialization.XmlEnumAttribute("613.18")>  _
    Item61318
    ''' <summary>
    ''' "614" is 943 and its ten sub codes run from 944 to 953, the last members before "700" at
    ''' 954.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("614")>  _
    Item614
    <System.Xml.Serialization.XmlEnumAttribute("614.01")>  _
    Item61401
    <System.Xml.Serialization.XmlEnumAttribute("614.02")>  _
    Item61402
    <System.Xml.Serialization.XmlEnumAttribute("614.03")>  _
    Item61403
    <System.Xml.Serialization.XmlEnumAttribute("614.04")>  _
    Item61404
    <System.Xml.Serialization.XmlEnumAttribute("614.05")>  _
    Item61405
    <System.Xml.Serialization.XmlEnumAttribute("614.06")>  _
    Item61406
    <System.Xml.Serialization.XmlEnumAttribute("614.07")>  _
    Item61407
    <System.Xml.Serialization.XmlEnumAttribute("614.08")>  _
    Item61408
    <System.Xml.Serialization.XmlEnumAttribute("614.09")>  _
    Item61409
    <System.Xml.Serialization.XmlEnumAttribute("614.10")>  _
    Item61410
    ''' <summary>
    ''' "700" is 954 and has no sub code of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("700")>  _
    Item700
    ''' <summary>
    ''' "701" is 955 and its 11 sub codes run from 956 to 966.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("701")>  _
    Item701
    ''' <summary>
    ''' "701.01" is 956. Within this group the sub number is the value minus 955.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("701.01")>  _
    Item70101
    <System.Xml.Serialization.XmlEnumAttribute("701.02")>  _
    Item70102
    <System.Xml.Serialization.XmlEnumAttribute("701.03")>  _
    Item70103
    <System.Xml.Serialization.XmlEnumAttribute("701.04")>  _
    Item70104
    <System.Xml.Serialization.XmlEnumAttribute("701.05")>  _
    Item70105
    <System.Xml.Serialization.XmlEnumAttribute("701.06")>  _
    Item70106
    <System.Xml.Serialization.XmlEnumAttribute("701.07")>  _
    Item70107
    <System.Xml.Serialization.XmlEnumAttribute("701.08")>  _
    Item70108
    <System.Xml.Serialization.XmlEnumAttribute("701.09")>  _
    Item70109
    <System.Xml.Serialization.XmlEnumAttribute("701.10")>  _
    Item70110
    <System.Xml.Serialization.XmlEnumAttribute("701.11")>  _
    Item70111
    ''' <summary>
    ''' "702" is 967 and its ten sub codes run from 968 to 977.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("702")>  _
    Item702
    <System.Xml.Serialization.XmlEnumAttribute("702.01")>  _
    Item70201
    <System.Xml.Serialization.XmlEnumAttribute("702.02")>  _
    Item70202
    <System.Xml.Serialization.XmlEnumAttribute("702.03")>  _
    Item70203
    <System.Xml.Serialization.XmlEnumAttribute("702.04")>  _
    Item70204
    <System.Xml.Serialization.XmlEnumAttribute("702.05")>  _
    Item70205
    <System.Xml.Serialization.XmlEnumAttribute("702.06")>  _
    Item70206
    <System.Xml.Serialization.XmlEnumAttribute("702.07")>  _
    Item70207
    <System.Xml.Serialization.XmlEnumAttribute("702.08")>  _
    Item70208
    <System.Xml.Serialization.XmlEnumAttribute("702.09")>  _
    Item70209
    <System.Xml.Serialization.XmlEnumAttribute("702.10")>  _
    Item70210
    ''' <summary>
    ''' "703" is 978 and its 21 sub codes run from 979 to 999.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("703")>  _
    Item703
    ''' <summary>
    ''' "703.01" is 979. Within this group the sub number is the value minus 978.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("703.01")>  _
    Item70301
    <System.Xml.Serialization.XmlEnumAttribute("703.02")>  _
    Item70302
    <System.Xml.Serialization.XmlEnumAttribute("703.03")>  _
    Item70303
    <System.Xml.Serialization.XmlEnumAttribute("703.04")>  _
    Item70304
    <System.Xml.Serialization.XmlEnumAttribute("703.05")>  _
    Item70305
    <System.Xml.Serialization.XmlEnumAttribute("703.06")>  _
    Item70306
    <System.Xml.Serialization.XmlEnumAttribute("703.07")>  _
    Item70307
    <System.Xml.Serialization.XmlEnumAttribute("703.08")>  _
    Item70308
    <System.Xml.Serialization.XmlEnumAttribute("703.09")>  _
    Item70309
    <System.Xml.Serialization.XmlEnumAttribute("703.10")>  _
    Item70310
    <System.Xml.Serialization.XmlEnumAttribute("703.11")>  _
    Item70311
    <System.Xml.Serialization.XmlEnumAttribute("703.12")>  _
    Item70312
    <System.Xml.Serialization.XmlEnumAttribute("703.13")>  _
    Item70313
    <System.Xml.Serialization.XmlEnumAttribute("703.14")>  _
    Item70314
    <System.Xml.Serialization.XmlEnumAttribute("703.15")>  _
    Item70315
    <System.Xml.Serialization.XmlEnumAttribute("703.16")>  _
    Item70316
    <System.Xml.Serialization.XmlEnumAttribute("703.17")>  _
    Item70317
    <System.Xml.Serialization.XmlEnumAttribute("703.18")>  _
    Item70318
    <System.Xml.Serialization.XmlEnumAttribute("703.19")>  _
    Item70319
    <System.Xml.Serialization.XmlEnumAttribute("703.20")>  _
    Item70320
    ''' <summary>
    ''' "703.21" is 999, directly before "704" at 1000, so Enum.Parse of "1000" returns Item704.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("703.21")>  _
    Item70321
    ''' <summary>
    ''' "704" is 1000 and its 23 sub codes run from 1001 to 1023.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("704")>  _
    Item704
    ''' <summary>
    ''' "704.01" is 1001. Within this group the sub number is the value minus 1000.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("704.01")>  _
    Item70401
    <System.Xml.Serialization.XmlEnumAttribute("704.02")>  _
    Item70402
    <System.Xml.Serialization.XmlEnumAttribute("704.03")>  _
    Item70403
    <System.Xml.Serialization.XmlEnumAttribute("704.04")>  _
    Item70404
    <System.Xml.Serialization.XmlEnumAttribute("704.05")>  _
    Item70405
    <System.Xml.Serialization.XmlEnumAttribute("704.06")>  _
    Item70406
    <System.Xml.Serialization.XmlEnumAttribute("704.07")>  _
    Item70407
    <System.Xml.Serialization.XmlEnumAttribute("704.08")>  _
    Item70408
    <System.Xml.Serialization.XmlEnumAttribute("704.09")>  _
    Item70409
    <System.Xml.Serialization.XmlEnumAttribute("704.10")>  _
    Item70410
    <System.Xml.Serialization.XmlEnumAttribute("704.11")>  _
    Item70411
    <System.Xml.Serialization.XmlEnumAttribute("704.12")>  _
    Item70412
    <System.Xml.Serialization.XmlEnumAttribute("704.13")>  _
    Item70413
    <System.Xml.Serialization.XmlEnumAttribute("704.14")>  _
    Item70414
    <System.Xml.Serialization.XmlEnumAttribute("704.15")>  _
    Item70415
    <System.Xml.Serialization.XmlEnumAttribute("704.16")>  _
    Item70416
    <System.Xml.Serialization.XmlEnumAttribute("704.17")>  _
    Item70417
    <System.Xml.Serialization.XmlEnumAttribute("704.18")>  _
    Item70418
    <System.Xml.Serialization.XmlEnumAttribute("704.19")>  _
    Item70419
    <System.Xml.Serialization.XmlEnumAttribute("704.20")>  _
    Item70420
    <System.Xml.Serialization.XmlEnumAttribute("704.21")>  _
    Item70421
    <System.Xml.Serialization.XmlEnumAttribute("704.22")>  _
    Item70422
    ''' <summary>
    ''' "704.23" is 1023, the last member before "800" at 1024.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("704.23")>  _
    Item70423
    ''' <summary>
    ''' "800" is 1024 and has no sub code of its own. Each group from "801" to "816" has exactly
    ''' two sub codes, ".01" and ".02".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("800")>  _
    Item800
    ''' <summary>
    ''' "801" is 1025. From "801" to "816" each group takes three values, so a group "8xx" in that
    ''' range is 1025 + 3 * (xx - 1), with ".01" and ".02" one and two higher. For "816": 1025 + 45
    ''' = 1070.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("801")>  _
    Item801
    <System.Xml.Serialization.XmlEnumAttribute("801.01")>  _
    Item80101
    <System.Xml.Serialization.XmlEnumAttribute("801.02")>  _
    Item80102
    <System.Xml.Serialization.XmlEnumAttribute("802")>  _
    Item802
    <System.Xml.Serialization.XmlEnumAttribute("802.01")>  _
    Item80201
    <System.Xml.Serialization.XmlEnumAttribute("802.02")>  _
    Item80202
    <System.Xml.Serialization.XmlEnumAttribute("803")>  _
    Item803
    <System.Xml.Serialization.XmlEnumAttribute("803.01")>  _
    Item80301
    <System.Xml.Serialization.XmlEnumAttribute("803.02")>  _
    Item80302
    <System.Xml.Serialization.XmlEnumAttribute("804")>  _
    Item804
    <System.Xml.Serialization.XmlEnumAttribute("804.01")>  _
    Item80401
    <System.Xml.Serialization.XmlEnumAttribute("804.02")>  _
    Item80402
    ''' <summary>
    ''' "805" is 1025 + 12 = 1037, with "805.01" at 1038 and "805.02" at 1039.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("805")>  _
    Item805
    <System.Xml.Serialization.XmlEnumAttribute("805.01")>  _
    Item80501
    <System.Xml.Serialization.XmlEnumAttribute("805.02")>  _
    Item80502
    <System.Xml.Serialization.XmlEnumAttribute("806")>  _
    Item806
    <System.Xml.Serialization.XmlEnumAttribute("806.01")>  _
    Item80601
    <System.Xml.Serialization.XmlEnumAttribute("806.02")>  _
    Item80602
    <System.Xml.Serialization.XmlEnumAttribute("807")>  _
    Item807
    <System.Xml.Serialization.XmlEnumAttribute("807.01")>  _
    Item80701
    <System.Xml.Serialization.XmlEnumAttribute("807.02")>  _
    Item80702
    <System.Xml.Serialization.XmlEnumAttribute("808")>  _
    Item808
    <System.Xml.Serialization.XmlEnumAttribute("808.01")>  _
    Item80801
    <System.Xml.Serialization.XmlEnumAttribute("808.02")>  _
    Item80802
    <System.Xml.Serialization.XmlEnumAttribute("809")>  _
    Item809
    <System.Xml.Serialization.XmlEnumAttribute("809.01")>  _
    Item80901
    <System.Xml.Serialization.XmlEnumAttribute("809.02")>  _
    Item80902
    ''' <summary>
    ''' "810" is 1025 + 27 = 1052, with "810.01" at 1053 and "810.02" at 1054.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("810")>  _
    Item810
    <System.Xml.Serialization.XmlEnumAttribute("810.01")>  _
    Item81001
    <System.Xml.Serialization.XmlEnumAttribute("810.02")>  _
    Item81002
    <System.Xml.Serialization.XmlEnumAttribute("811")>  _
    Item811
    <System.Xml.Serialization.XmlEnumAttribute("811.01")>  _
    Item81101
    <System.Xml.Serialization.XmlEnumAttribute("811.02")>  _
    Item81102
    <System.Xml.Serialization.XmlEnumAttribute("812")>  _
    Item812
    <System.Xml.Serialization.XmlEnumAttribute("812.01")>  _
    Item81201
    <System.Xml.Serialization.XmlEnumAttribute("812.02")>  _
    Item81202
    <System.Xml.Serialization.XmlEnumAttribute("813")>  _
    Item813
    <System.Xml.Serialization.XmlEnumAttribute("813.01")>  _
    Item81301
    <System.Xml.Serialization.XmlEnumAttribute("813.02")>  _
    Item81302
    <System.Xml.Serialization.XmlEnumAttribute("814")>  _
    Item814
    <System.Xml.Serialization.XmlEnumAttribute("814.01")>  _
    Item81401
    <System.Xml.Serialization.XmlEnumAttribute("814.02")>  _
    Item81402
    <System.Xml.Serialization.XmlEnumAttribute("815")>  _
    Item815
    <System.Xml.Serialization.XmlEnumAttribute("815.01")>  _
    Item81501
    <System.Xml.Serialization.XmlEnumAttribute("815.02")>  _
    Item81502
    <System.Xml.Serialization.XmlEnumAttribute("816")>  _
    Item816
    <System.Xml.Serialization.XmlEnumAttribute("816.01")>  _
    Item81601
    ''' <summary>
    ''' "816.02" is 1072, the last member before "899" at 1073.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("816.02")>  _
    Item81602
    ''' <summary>
    ''' The list jumps from "816" to "899", so codes 817 to 898 fail to read. "899" is 1073.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("899")>  _
    Item899
    ''' <summary>
    ''' "899.01" is 1074. The declared values run without a gap from 0 to 1075, so there are 1076
    ''' members and Enum.IsDefined is false for any integer outside that range. CType(1076,
    ''' c_CodAgrup) still runs, but XmlSerializer cannot write such a value because no member
    ''' carries it.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("899.01")>  _
    Item89901
    ''' <summary>
    ''' "899.02" is 1075, the highest value. A member appended after it gets 1076 and leaves
    ''' every stored integer unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("899.02")>  _
    Item89902
End Enum
