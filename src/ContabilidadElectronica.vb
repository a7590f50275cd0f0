' Defines the closed value sets that XmlSerializer uses for the ContabilidadE 1_3 schemas: one
' month enumeration per document kind, each bound to its own schema namespace, plus a bank
' catalogue. Each member carries an XmlEnum literal, so the serializer reads and writes text such
' as "01" or "002" instead of the member name. Reading a literal that no member lists throws an
' InvalidOperationException. The month enumerations share literals and order but are separate
' types, so moving a value between them needs an explicit conversion.
Imports System.Xml.Serialization


''' <summary>
''' Members have no explicit values, so each underlying integer is one less than its month. For
''' example, CType(3, AuxiliarCtasMes) gives Item04, which serializes as "04". A field of this type
''' that is never set holds 0, which is Item01.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/AuxiliarCtas")> _
Public Enum AuxiliarCtasMes
    
    ''' <summary>
    ''' The literal keeps its leading zero, so input text "1" matches no member and deserialization
    ''' fails.
    ''' </summary>
    <XmlEnum("01")> _
    Item01
    
    <XmlEnum("02")> _
    Item02
    
    <XmlEnum("03")> _
    Item03
    
    <XmlEnum("04")> _
    Item04
    
    <XmlEnum("05")> _
    Item05
    
    <XmlEnum("06")> _
    Item06
    
    <XmlEnum("07")> _
    Item07
    
    <XmlEnum("08")> _
    Item08
    
    <XmlEnum("09")> _
    Item09
    
    <XmlEnum("10")> _
    Item10
    
    <XmlEnum("11")> _
    Item11
    
    <XmlEnum("12")> _
    Item12
End Enum

''' <summary>
''' Same twelve literals in the same order as AuxiliarCtasMes, so the two types convert through
''' their integers. For example, CType(CInt(AuxiliarCtasMes.Item07), CatalogoMes) is Item07. The
''' separate type ties the value to the CatalogoCuentas namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/CatalogoCuentas")> _
Public Enum CatalogoMes
    
    <XmlEnum("01")> _
    Item01
    
    <XmlEnum("02")> _
    Item02
    
    <XmlEnum("03")> _
    Item03
    
    <XmlEnum("04")> _
    Item04
    
    <XmlEnum("05")> _
    Item05
    
    <XmlEnum("06")> _
    Item06
    
    <XmlEnum("07")> _
    Item07
    
    <XmlEnum("08")> _
    Item08
    
    <XmlEnum("09")> _
    Item09
    
    <XmlEnum("10")> _
    Item10
    
    <XmlEnum("11")> _
    Item11
    
    <XmlEnum("12")> _
    Item12
End Enum

''' <summary>
''' This month type alone accepts a thirteenth literal. Integer conversion to the other month types
''' therefore holds only up to Item12. Casting Item13's value 12 to another month type gives a value
''' that no member defines.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/BalanzaComprobacion")> _
Public Enum BalanzaMes
    
    <XmlEnum("01")> _
    Item01
    
    <XmlEnum("02")> _
    Item02
    
    <XmlEnum("03")> _
    Item03
    
    <XmlEnum("04")> _
    Item04
    
    <XmlEnum("05")> _
    Item05
    
    <XmlEnum("06")> _
    Item06
    
    <XmlEnum("07")> _
    Item07
    
    <XmlEnum("08")> _
    Item08
    
    <XmlEnum("09")> _
    Item09
    
    <XmlEnum("10")> _
    Item10
    
    <XmlEnum("11")> _
    Item11
    
    <XmlEnum("12")> _
    Item12
    
    ''' <summary>
    ''' "13" is the only literal beyond the twelve shared by every month type, and its underlying
    ''' value is 12.
    ''' </summary>
    <XmlEnum("13")> _
    Item13
End Enum

''' <summary>
''' AuxiliarCtasMes, CatalogoMes, RepAuxFolMes and this type declare identical literals in identical
''' order, so integer conversion among these four loses nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/PolizasPeriodo")> _
Public Enum PolizasMes
    
    <XmlEnum("01")> _
    Item01
    
    <XmlEnum("02")> _
    Item02
    
    <XmlEnum("03")> _
    Item03
    
    <XmlEnum("04")> _
    Item04
    
    <XmlEnum("05")> _
    Item05
    
    <XmlEnum("06")> _
    Item06
    
    <XmlEnum("07")> _
    Item07
    
    <XmlEnum("08")> _
    Item08
    
    <XmlEnum("09")> _
    Item09
    
    <XmlEnum("10")> _
    Item10
    
    <XmlEnum("11")> _
    Item11
    
    <XmlEnum("12")> _
    Item12
End Enum

''' <summary>
''' A calendar month m maps here as CType(m - 1, RepAuxFolMes). For example, month 11 gives value
''' 10, which is Item11 and is written as "11".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/AuxiliarFolios")> _
Public Enum RepAuxFolMes
    
    <XmlEnum("01")> _
    Item01
    
    <XmlEnum("02")> _
    Item02
    
    <XmlEnum("03")> _
    Item03
    
    <XmlEnum("04")> _
    Item04
    
    <XmlEnum("05")> _
    Item05
    
    <XmlEnum("06")> _
    Item06
    
    <XmlEnum("07")> _
    Item07
    
    <XmlEnum("08")> _
    Item08
    
    <XmlEnum("09")> _
    Item09
    
    <XmlEnum("10")> _
    Item10
    
    <XmlEnum("11")> _
    Item11
    
    <XmlEnum("12")> _
    Item12
End Enum

''' <summary>
''' This type is not anonymous, so it keeps its own type name in the CatalogosParaEsqContE
''' namespace. Its underlying integer is the position in the list, not the code: Item002 is 0 and
''' Item999 is 92. Numeric code text must therefore come from the XmlEnum literal or the member
''' name, not from CInt.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038")> _
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://www.sat.gob.mx/esquemas/ContabilidadE/1_3/CatalogosParaEsqContE")> _
Public Enum c_Banco
    
    ''' <summary>
    ''' There are ninety-three members in all. An unset field holds 0, which is this member and
    ''' serializes as "002".
    ''' </summary>
    <XmlEnum("002")> _
    Item002
    
    <XmlEnum("006")> _
    Item006
    
    <XmlEnum("009")> _
    Item009
    
    <XmlEnum("012")> _
    Item012
    
    <XmlEnum("014")> _
    Item014
    
    <XmlEnum("019")> _
    Item019
    
    <XmlEnum("021")> _
    Item021
    
    <XmlEnum("030")> _
    Item030
    
    <XmlEnum("032")> _
    Item032
    
    <XmlEnum("036")> _
    Item036
    
    <XmlEnum("037")> _
    Item037
    
    <XmlEnum("042")> _
    Item042
    
    <XmlEnum("044")> _
    Item044
    
    <XmlEnum("058")> _
    Item058
    
    <XmlEnum("059")> _
    Item059
    
    <XmlEnum("060")> _
    Item060
    
    <XmlEnum("062")> _
    Item062
    
    <XmlEnum("072")> _
    Item072
    
    <XmlEnum("102")> _
    Item102
    
    <XmlEnum("103")> _
    Item103
    
    <XmlEnum("106")> _
    Item106
    
    <XmlEnum("108")> _
    Item108
    
    <XmlEnum("110")> _
    Item110
    
    <XmlEnum("112")> _
    Item112
    
    <XmlEnum("113")> _
    Item113
    
    <XmlEnum("116")> _
    Item116
    
    <XmlEnum("124")> _
    Item124
    
    <XmlEnum("126")> _
    Item126
    
    <XmlEnum("127")> _
    Item127
    
    <XmlEnum("128")> _
    Item128
    
    <XmlEnum("129")> _
    Item129
    
    <XmlEnum("130")> _
    Item130
    
    <XmlEnum("131")> _
    Item131
    
    <XmlEnum("132")> _
    Item132
    
    <XmlEnum("133")> _
    Item133
    
    <XmlEnum("134")> _
    Item134
    
    <XmlEnum("135")> _
    Item135
    
    <XmlEnum("136")> _
    Item136
    
    <XmlEnum("137")> _
    Item137
    
    <XmlEnum("138")> _
    Item138
    
    <XmlEnum("139")> _
    Item139
    
    <XmlEnum("140")> _
    Item140
    
    <XmlEnum("141")> _
    Item141
    
    <XmlEnum("143")> _
    Item143
    
    <XmlEnum("145")> _
    Item145
    
    <XmlEnum("166")> _
    Item166
    
    <XmlEnum("168")> _
    Item168
    
    <XmlEnum("600")> _
    Item600
    
    <XmlEnum("601")> _
    Item601
    
    <XmlEnum("602")> _
    Item602
    
    <XmlEnum("605")> _
    Item605
    
    <XmlEnum("606")> _
    Item606
    
    <XmlEnum("607")> _
    Item607
    
    <XmlEnum("608")> _
    Item608
    
    <XmlEnum("610")> _
    Item610
    
    <XmlEnum("614")> _
    Item614
    
    <XmlEnum("615")> _
    Item615
    
    <XmlEnum("616")> _
    Item616
    
    <XmlEnum("617")> _
    Item617
    
    <XmlEnum("618")> _
    Item618
    
    <XmlEnum("619")> _
    Item619
    
    <XmlEnum("620")> _
    Item620
    
    <XmlEnum("621")> _
    Item621
    
    <XmlEnum("622")> _
    Item622
    
    <XmlEnum("623")> _
    Item623
    
    <XmlEnum("626")> _
    Item626
    
    <XmlEnum("627")> _
    Item627
    
    <XmlEnum("628")> _
    Item628
    
    <XmlEnum("629")> _
    Item629
    
    <XmlEnum("630")> _
    Item630
    
    <XmlEnum("631")> _
    Item631
    
    <XmlEnum("632")> _
    Item632
    
    <XmlEnum("633")> _
    Item633
    
    <XmlEnum("634")> _
    Item634
    
    <XmlEnum("636")> _
    Item636
    
    <XmlEnum("637")> _
    Item637
    
    <XmlEnum("638")> _
    Item638
    
    <XmlEnum("640")> _
    Item640
    
    <XmlEnum("642")> _
    Item642
    
    <XmlEnum("646")> _
    Item646
    
    <XmlEnum("647")> _
    Item647
    
    <XmlEnum("648")> _
    Item648
    
    <XmlEnum("649")> _
    Item649
    
    <XmlEnum("651")> _
    Item651
    
    <XmlEnum("652")> _
    Item652
    
    <XmlEnum("653")> _
    Item653
    
    <XmlEnum("655")> _
    Item655
    
    <XmlEnum("656")> _
    Item656
    
    <XmlEnum("659")> _
    Item659
    
    <XmlEnum("901")> _
    Item901
    
    <XmlEnum("902")> _
    Item902
    
    ''' <summary>
    ''' This member is declared after Item902, so its value is 91 while Item902's is 90. Comparing
    ''' or sorting by value places "670" after "902", although every other literal runs in ascending
    ''' order.
    ''' </summary>
    <XmlEnum("670")> _
    Item670
    
    ''' <summary>
    ''' This is the last member, with value 92. Any code text outside the listed literals cannot be
    ''' deserialized into this type.
    ''' </summary>
    <XmlEnum("999")> _
    Item999
End Enum
