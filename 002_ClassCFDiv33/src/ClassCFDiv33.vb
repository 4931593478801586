' Checks whether an identifier string is one of a fixed set of literal values written directly
' into the code. It returns True for a listed value and False for anything else. The single
' private shared function holds all the logic. It reads no fields, keeps no state between calls
' and needs no instance or prior setup, so code inside the class can call it at any time and in
' any order. The only way to change which values pass is to edit the literal list in the
' condition, because the check reads no configuration or outside data.
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Web
Imports System.Net.Mail
Imports System.ServiceModel
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml.Serialization

Partial Public NotInheritable Class ClassCFDiv33
    ''' <summary>
    ''' Returns True exactly when rfc equals one of the listed literals, comparing the whole string,
    ''' and False otherwise. Nothing is trimmed, padded or normalised first. A value with a leading
    ''' or trailing space therefore returns False, and so does a value that differs only in letter
    ''' case when VB's default binary Option Compare is in effect. A Nothing argument matches none
    ''' of the non-empty literals, so it also yields False rather than raising an exception. Because
    ''' the method is Shared and touches no other members, repeated or concurrent calls with the
    ''' same argument give the same answer.
    ''' </summary>
    Private Shared Function fnRFCActivado9(ByVal rfc As String) As Boolean
        ' The condition is set membership turned inside out. Every term is rfc <> literal, and the
        ' terms are joined with And, so the whole expression is True only when rfc differs from
        ' every literal in the list. In VB, And does not short-circuit, so every comparison runs
        ' on each call, even after one has already come out False. Some literals appear more than
        ' once. The repeats do not change the result, but removing a value from the accepted set
        ' means deleting every copy of its term. Adding a value means appending another And rfc <>
        ' term inside the parentheses, before the closing Then.
        If _
        (rfc <> "ZZZZ000001ZZ1" And rfc <> "ZZZZ000002ZZ1" And rfc <> "ZZZZ000003ZZ1" And rfc <> "ZZZZ000004ZZ1" And
      rfc <> "ZZZZ000005ZZ1" And rfc <> "ZZZZ000006ZZ1" And rfc <> "ZZZZ000007ZZ1" And rfc <> "ZZZZ000008ZZ1" And
      rfc <> "ZZZZ000009ZZ1" And rfc <> "ZZZZ000010ZZ1" And rfc <> "ZZZZ000011ZZ1" And rfc <> "ZZZZ000012ZZ1" And
      rfc <> "ZZZZ000013ZZ1" And rfc <> "ZZZZ000014ZZ1" And rfc <> "ZZZZ000015ZZ1" And rfc <> "ZZZZ000016ZZ1" And
      rfc <> "ZZZZ000017ZZ1" And rfc <> "ZZZZ000018ZZ1" And rfc <> "ZZZZ000019ZZ1" And rfc <> "ZZZZ000020ZZ1" And
      rfc <> "ZZZZ000021ZZ1" And rfc <> "ZZZZ000022ZZ1" And rfc <> "ZZZZ000023ZZ1" And rfc <> "ZZZZ000024ZZ1" And
      rfc <> "ZZZZ000025ZZ1" And rfc <> "ZZZZ000026ZZ1" And rfc <> "ZZZZ000027ZZ1" And rfc <> "ZZZZ000028ZZ1" And
      rfc <> "ZZZZ000029ZZ1" And rfc <> "ZZZZ000030ZZ1" And rfc <> "ZZZZ000031ZZ1" And rfc <> "ZZZZ000032ZZ1" And
      rfc <> "ZZZZ000033ZZ1" And rfc <> "ZZZZ000034ZZ1" And rfc <> "ZZZZ000035ZZ1" And rfc <> "ZZZZ000036ZZ1" And
      rfc <> "ZZZZ000036ZZ1" And rfc <> "ZZZZ000037ZZ1" And rfc <> "ZZZZ000038ZZ1" And rfc <> "ZZZZ000039ZZ1" And
      rfc <> "ZZZZ000040ZZ1" And rfc <> "ZZZZ000041ZZ1" And rfc <> "ZZZZ000042ZZ1" And rfc <> "ZZZZ000043ZZ1" And
      rfc <> "ZZZZ000044ZZ1" And rfc <> "ZZZZ000045ZZ1" And rfc <> "ZZZZ000046ZZ1" And rfc <> "ZZZZ000047ZZ1" And
      rfc <> "ZZZZ000048ZZ1" And rfc <> "ZZZZ000049ZZ1" And rfc <> "ZZZZ000050ZZ1" And rfc <> "ZZZZ000051ZZ1" And
      rfc <> "ZZZZ000052ZZ1" And rfc <> "ZZZZ000053ZZ1" And rfc <> "ZZZZ000054ZZ1" And rfc <> "ZZZZ000055ZZ1" And
      rfc <> "ZZZZ000056ZZ1" And rfc <> "ZZZZ000057ZZ1" And rfc <> "ZZZZ000058ZZ1" And rfc <> "ZZZZ000059ZZ1" And
      rfc <> "ZZZZ000060ZZ1" And rfc <> "ZZZZ000061ZZ1" And rfc <> "ZZZZ000062ZZ1" And rfc <> "ZZZZ000063ZZ1" And
      rfc <> "ZZZZ000064ZZ1" And rfc <> "ZZZZ000065ZZ1" And rfc <> "ZZZZ000066ZZ1" And rfc <> "ZZZZ000067ZZ1" And
      rfc <> "ZZZZ000066ZZ1" And rfc <> "ZZZZ000067ZZ1" And rfc <> "ZZZZ000068ZZ1" And rfc <> "ZZZZ000069ZZ1" And
      rfc <> "ZZZZ000070ZZ1" And rfc <> "ZZZZ000071ZZ1" And rfc <> "ZZZZ000072ZZ1" And rfc <> "ZZZZ000073ZZ1" And
      rfc <> "ZZZZ000074ZZ1" And rfc <> "ZZZZ000075ZZ1" And rfc <> "ZZZZ000076ZZ1" And rfc <> "ZZZZ000077ZZ1" And
      rfc <> "ZZZZ000078ZZ1" And rfc <> "ZZZZ000079ZZ1" And rfc <> "ZZZZ000080ZZ1" And rfc <> "ZZZZ000081ZZ1" And
      rfc <> "ZZZZ000082ZZ1" And rfc <> "ZZZZ000083ZZ1" And rfc <> "ZZZZ000084ZZ1" And rfc <> "ZZZZ000085ZZ1" And
      rfc <> "ZZZZ000086ZZ1" And rfc <> "ZZZZ000087ZZ1" And rfc <> "ZZZZ000088ZZ1" And rfc <> "ZZZZ000089ZZ1" And
      rfc <> "ZZZZ000090ZZ1" And rfc <> "ZZZZ000091ZZ1" And rfc <> "ZZZZ000092ZZ1" And rfc <> "ZZZZ000092ZZ1" And
      rfc <> "ZZZZ000093ZZ1" And rfc <> "ZZZZ000094ZZ1" And rfc <> "ZZZZ000095ZZ1" And rfc <> "ZZZZ000096ZZ1" And
      rfc <> "ZZZZ000097ZZ1" And rfc <> "ZZZZ000098ZZ1" And rfc <> "ZZZZ000099ZZ1" And rfc <> "ZZZZ000100ZZ1" And
      rfc <> "ZZZZ000101ZZ1" And rfc <> "ZZZZ000102ZZ1" And rfc <> "ZZZZ000103ZZ1" And rfc <> "ZZZZ000104ZZ1" And
      rfc <> "ZZZZ000105ZZ1" And rfc <> "ZZZZ000106ZZ1" And rfc <> "ZZZZ000107ZZ1" And rfc <> "ZZZZ000108ZZ1" And
      rfc <> "ZZZZ000109ZZ1" And rfc <> "ZZZZ000110ZZ1" And rfc <> "ZZZZ000055ZZ1" And rfc <> "ZZZZ000111ZZ1" And
      rfc <> "ZZZZ000112ZZ1" And rfc <> "ZZZZ000112ZZ1" And rfc <> "ZZZZ000113ZZ1" And rfc <> "ZZZZ000114ZZ1" And
      rfc <> "ZZZZ000115ZZ1" And rfc <> "ZZZZ000116ZZ1" And rfc <> "ZZZZ000117ZZ1" And rfc <> "ZZZZ000118ZZ1" And
      rfc <> "ZZZZ000119ZZ1" And rfc <> "ZZZZ000120ZZ1" And rfc <> "ZZZZ000121ZZ1" And rfc <> "ZZZZ000122ZZ1" And
      rfc <> "ZZZZ000123ZZ1" And rfc <> "ZZZZ000124ZZ1" And rfc <> "ZZZZ000125ZZ1" And rfc <> "ZZZZ000126ZZ1" And
      rfc <> "ZZZZ000127ZZ1" And rfc <> "ZZZZ000128ZZ1" And rfc <> "ZZZZ000129ZZ1" And rfc <> "ZZZZ000130ZZ1" And
      rfc <> "ZZZZ000131ZZ1" And rfc <> "ZZZZ000132ZZ1" And rfc <> "ZZZZ000133ZZ1" And rfc <> "ZZZZ000134ZZ1" And
      rfc <> "ZZZZ000020ZZ1" And rfc <> "ZZZZ000135ZZ1" And rfc <> "ZZZZ000136ZZ1" And rfc <> "ZZZZ000137ZZ1" And
      rfc <> "ZZZZ000138ZZ1" And rfc <> "ZZZZ000139ZZ1" And rfc <> "ZZZZ000140ZZ1" And rfc <> "ZZZZ000141ZZ1" And
      rfc <> "ZZZZ000142ZZ1" And rfc <> "ZZZZ000143ZZ1" And rfc <> "ZZZZ000144ZZ1" And rfc <> "ZZZZ000145ZZ1" And
      rfc <> "ZZZZ000146ZZ1" And rfc <> "ZZZZ000147ZZ1" And rfc <> "ZZZZ000148ZZ1" And rfc <> "ZZZZ000149ZZ1" And
      rfc <> "ZZZZ000150ZZ1" And rfc <> "ZZZZ000151ZZ1" And rfc <> "ZZZZ000152ZZ1" And rfc <> "ZZZZ000153ZZ1" And
      rfc <> "ZZZZ000154ZZ1" And rfc <> "ZZZZ000155ZZ1" And rfc <> "ZZZZ000156ZZ1" And rfc <> "ZZZZ000157ZZ1" And
      rfc <> "ZZZZ000158ZZ1" And rfc <> "ZZZZ000159ZZ1" And rfc <> "ZZZZ000160ZZ1" And rfc <> "ZZZZ000161ZZ1" And
      rfc <> "ZZZZ000162ZZ1" And rfc <> "ZZZZ000163ZZ1" And rfc <> "ZZZZ000164ZZ1" And rfc <> "ZZZZ000165ZZ1" And
      rfc <> "ZZZZ000166ZZ1" And rfc <> "ZZZZ000167ZZ1" And rfc <> "ZZZZ000168ZZ1" And rfc <> "ZZZZ000169ZZ1" And
      rfc <> "ZZZZ000170ZZ1" And rfc <> "ZZZZ000171ZZ1" And rfc <> "ZZZZ000172ZZ1" And rfc <> "ZZZZ000173ZZ1" And
      rfc <> "ZZZZ000174ZZ1" And rfc <> "ZZZZ000175ZZ1" And rfc <> "ZZZZ000176ZZ1" And rfc <> "ZZZZ000177ZZ1" And
      rfc <> "ZZZZ000178ZZ1" And rfc <> "ZZZZ000179ZZ1" And rfc <> "ZZZZ000180ZZ1" And rfc <> "ZZZZ000181ZZ1" And
      rfc <> "ZZZZ000182ZZ1" And rfc <> "ZZZZ000183ZZ1" And rfc <> "ZZZZ000184ZZ1" And rfc <> "ZZZZ000185ZZ1" And
      rfc <> "ZZZZ000186ZZ1" And rfc <> "ZZZZ000187ZZ1" And rfc <> "ZZZZ000185ZZ1" And rfc <> "ZZZZ000188ZZ1" And
      rfc <> "ZZZZ000189ZZ1" And rfc <> "ZZZZ000190ZZ1" And rfc <> "ZZZZ000191ZZ1" And rfc <> "ZZZZ000192ZZ1" And
      rfc <> "ZZZZ000191ZZ1" And rfc <> "ZZZZ000193ZZ1" And rfc <> "ZZZZ000194ZZ1" And rfc <> "ZZZZ000195ZZ1" And
      rfc <> "ZZZZ000196ZZ1" And rfc <> "ZZZZ000197ZZ1" And rfc <> "ZZZZ000198ZZ1" And rfc <> "ZZZZ000199ZZ1" And
      rfc <> "ZZZZ000200ZZ1" And rfc <> "ZZZZ000201ZZ1" And rfc <> "ZZZZ000202ZZ1" And rfc <> "ZZZZ000203ZZ1" And
      rfc <> "ZZZZ000204ZZ1" And rfc <> "ZZZZ000205ZZ1" And rfc <> "ZZZZ000206ZZ1" And rfc <> "ZZZZ000207ZZ1" And
      rfc <> "ZZZZ000208ZZ1" And rfc <> "ZZZZ000209ZZ1" And rfc <> "ZZZZ000210ZZ1" And rfc <> "ZZZZ000211ZZ1" And
      rfc <> "ZZZZ000211ZZ1" And rfc <> "ZZZZ000212ZZ1" And rfc <> "ZZZZ000213ZZ1" And rfc <> "ZZZZ000214ZZ1" And
      rfc <> "ZZZZ000215ZZ1" And rfc <> "ZZZZ000216ZZ1" And rfc <> "ZZZZ000217ZZ1" And rfc <> "ZZZZ000218ZZ1" And
      rfc <> "ZZZZ000219ZZ1" And rfc <> "ZZZZ000220ZZ1" And rfc <> "ZZZZ000221ZZ1" And rfc <> "ZZZZ000222ZZ1" And
      rfc <> "ZZZZ000223ZZ1" And rfc <> "ZZZZ000224ZZ1" And rfc <> "ZZZZ000225ZZ1" And rfc <> "ZZZZ000226ZZ1" And
      rfc <> "ZZZZ000227ZZ1" And rfc <> "ZZZZ000228ZZ1" And rfc <> "ZZZZ000229ZZ1" And rfc <> "ZZZZ000228ZZ1" And
      rfc <> "ZZZZ000230ZZ1" And rfc <> "ZZZZ000231ZZ1" And rfc <> "ZZZZ000206ZZ1" And rfc <> "ZZZZ000232ZZ1" And
      rfc <> "ZZZZ000233ZZ1" And rfc <> "ZZZZ000234ZZ1" And rfc <> "ZZZZ000235ZZ1" And rfc <> "ZZZZ000236ZZ1" And
      rfc <> "ZZZZ000237ZZ1" And rfc <> "ZZZZ000238ZZ1" And rfc <> "ZZZZ000239ZZ1" And rfc <> "ZZZZ000240ZZ1" And
      rfc <> "ZZZZ000241ZZ1" And rfc <> "ZZZZ000242ZZ1" And rfc <> "ZZZZ000243ZZ1" And rfc <> "ZZZZ000244ZZ1" And
      rfc <> "ZZZZ000245ZZ1" And rfc <> "ZZZZ000246ZZ1" And rfc <> "ZZZZ000247ZZ1" And rfc <> "ZZZZ000248ZZ1" And
      rfc <> "ZZZZ000248ZZ1" And rfc <> "ZZZZ000249ZZ1" And rfc <> "ZZZZ000250ZZ1" And rfc <> "ZZZZ000251ZZ1" And
      rfc <> "ZZZZ000252ZZ1" And rfc <> "ZZZZ000253ZZ1" And rfc <> "ZZZZ000254ZZ1" And rfc <> "ZZZZ000255ZZ1" And
      rfc <> "ZZZZ000256ZZ1" And rfc <> "ZZZZ000257ZZ1" And rfc <> "ZZZZ000258ZZ1" And rfc <> "ZZZZ000259ZZ1" And
      rfc <> "ZZZZ000260ZZ1" And rfc <> "ZZZZ000261ZZ1" And rfc <> "ZZZZ000262ZZ1" And rfc <> "ZZZZ000263ZZ1" And
      rfc <> "ZZZZ000264ZZ1" And rfc <> "ZZZZ000265ZZ1" And rfc <> "ZZZZ000266ZZ1" And rfc <> "ZZZZ000267ZZ1" And
      rfc <> "ZZZZ000268ZZ1" And rfc <> "ZZZZ000269ZZ1" And rfc <> "ZZZZ000270ZZ1" And rfc <> "ZZZZ000271ZZ1" And
      rfc <> "ZZZZ000272ZZ1" And rfc <> "ZZZZ000273ZZ1" And rfc <> "ZZZZ000274ZZ1" And rfc <> "ZZZZ000275ZZ1" And
      rfc <> "ZZZZ000275ZZ1" And rfc <> "ZZZZ000276ZZ1" And rfc <> "ZZZZ000277ZZ1" And rfc <> "ZZZZ000278ZZ1" And
      rfc <> "ZZZZ000279ZZ1" And rfc <> "ZZZZ000280ZZ1" And rfc <> "ZZZZ000281ZZ1" And rfc <> "ZZZZ000282ZZ1" And
      rfc <> "ZZZZ000283ZZ1" And rfc <> "ZZZZ000284ZZ1" And rfc <> "ZZZZ000285ZZ1" And rfc <> "ZZZZ000286ZZ1" And
      rfc <> "ZZZZ000287ZZ1" And rfc <> "ZZZZ000288ZZ1" And rfc <> "ZZZZ000289ZZ1" And rfc <> "ZZZZ000290ZZ1" And
      rfc <> "ZZZZ000291ZZ1" And rfc <> "ZZZZ000292ZZ1" And rfc <> "ZZZZ000293ZZ1" And rfc <> "ZZZZ000294ZZ1" And
      rfc <> "ZZZZ000295ZZ1" And rfc <> "ZZZZ000296ZZ1" And rfc <> "ZZZZ000297ZZ1" And rfc <> "ZZZZ000298ZZ1" And
      rfc <> "ZZZZ000299ZZ1" And rfc <> "ZZZZ000300ZZ1" And rfc <> "ZZZZ000301ZZ1" And rfc <> "ZZZZ000302ZZ1" And
      rfc <> "ZZZZ000303ZZ1" And rfc <> "ZZZZ000304ZZ1" And rfc <> "ZZZZ000305ZZ1" And rfc <> "ZZZZ000306ZZ1" And
      rfc <> "ZZZZ000307ZZ1" And rfc <> "ZZZZ000308ZZ1" And rfc <> "ZZZZ000309ZZ1" And rfc <> "ZZZZ000310ZZ1" And
      rfc <> "ZZZZ000311ZZ1" And rfc <> "ZZZZ000312ZZ1" And rfc <> "ZZZZ000313ZZ1" And rfc <> "ZZZZ000314ZZ1" And
      rfc <> "ZZZZ000315ZZ1" And rfc <> "ZZZZ000316ZZ1" And rfc <> "ZZZZ000317ZZ1" And rfc <> "ZZZZ000306ZZ1" And
      rfc <> "ZZZZ000316ZZ1" And rfc <> "ZZZZ000318ZZ1" And rfc <> "ZZZZ000319ZZ1" And rfc <> "ZZZZ000320ZZ1" And
      rfc <> "ZZZZ000321ZZ1" And rfc <> "ZZZZ000322ZZ1" And rfc <> "ZZZZ000323ZZ1" And rfc <> "ZZZZ000324ZZ1" And
      rfc <> "ZZZZ000325ZZ1" And rfc <> "ZZZZ000326ZZ1" And rfc <> "ZZZZ000327ZZ1" And rfc <> "ZZZZ000328ZZ1" And
      rfc <> "ZZZZ000329ZZ1" And rfc <> "ZZZZ000330ZZ1" And rfc <> "ZZZZ000331ZZ1" And rfc <> "ZZZZ000332ZZ1" And
      rfc <> "ZZZZ000333ZZ1" And rfc <> "ZZZZ000334ZZ1" And rfc <> "ZZZZ000335ZZ1" And rfc <> "ZZZZ000336ZZ1" And
      rfc <> "ZZZZ000337ZZ1" And rfc <> "ZZZZ000338ZZ1" And rfc <> "ZZZZ000339ZZ1" And rfc <> "ZZZZ000340ZZ1" And
      rfc <> "ZZZZ000341ZZ1" And rfc <> "ZZZZ000342ZZ1" And rfc <> "ZZZZ000343ZZ1" And rfc <> "ZZZZ000067ZZ1" And
      rfc <> "ZZZZ000344ZZ1" And rfc <> "ZZZZ000345ZZ1" And rfc <> "ZZZZ000346ZZ1" And rfc <> "ZZZZ000347ZZ1" And
      rfc <> "ZZZZ000348ZZ1" And rfc <> "ZZZZ000349ZZ1" And rfc <> "ZZZZ000350ZZ1" And rfc <> "ZZZZ000351ZZ1" And
      rfc <> "ZZZZ000352ZZ1" And rfc <> "ZZZZ000185ZZ1" And rfc <> "ZZZZ000353ZZ1" And rfc <> "ZZZZ000354ZZ1" And
      rfc <> "ZZZZ000355ZZ1" And rfc <> "ZZZZ000356ZZ1" And rfc <> "ZZZZ000357ZZ1" And rfc <> "ZZZZ000358ZZ1" And
      rfc <> "ZZZZ000359ZZ1" And rfc <> "ZZZZ000360ZZ1" And rfc <> "ZZZZ000361ZZ1" And rfc <> "ZZZZ000362ZZ1" And
      rfc <> "ZZZZ000363ZZ1" And rfc <> "ZZZZ000364ZZ1" And rfc <> "ZZZZ000365ZZ1" And rfc <> "ZZZZ000366ZZ1" And
      rfc <> "ZZZZ000367ZZ1" And rfc <> "ZZZZ000368ZZ1" And rfc <> "ZZZZ000369ZZ1" And rfc <> "ZZZZ000370ZZ1" And
      rfc <> "ZZZZ000371ZZ1" And rfc <> "ZZZZ000372ZZ1" And rfc <> "ZZZZ000373ZZ1" And rfc <> "ZZZZ000374ZZ1" And
      rfc <> "ZZZZ000375ZZ1" And rfc <> "ZZZZ000376ZZ1" And rfc <> "ZZZZ000377ZZ1" And rfc <> "ZZZZ000378ZZ1" And
      rfc <> "ZZZZ000379ZZ1" And rfc <> "ZZZZ000380ZZ1" And rfc <> "ZZZZ000381ZZ1" And rfc <> "ZZZZ000382ZZ1" And
      rfc <> "ZZZZ000383ZZ1" And rfc <> "ZZZZ000384ZZ1" And rfc <> "ZZZZ000385ZZ1" And rfc <> "ZZZZ000386ZZ1" And
      rfc <> "ZZZZ000387ZZ1" And rfc <> "ZZZZ000388ZZ1" And rfc <> "ZZZZ000389ZZ1" And rfc <> "ZZZZ000390ZZ1" And
      rfc <> "ZZZZ000391ZZ1" And rfc <> "ZZZZ000392ZZ1" And rfc <> "ZZZZ000393ZZ1" And rfc <> "ZZZZ000394ZZ1" And
      rfc <> "ZZZZ000395ZZ1" And rfc <> "ZZZZ000396ZZ1" And rfc <> "ZZZZ000371ZZ1" And rfc <> "ZZZZ000397ZZ1" And
      rfc <> "ZZZZ000398ZZ1" And rfc <> "ZZZZ000399ZZ1" And rfc <> "ZZZZ000400ZZ1" And rfc <> "ZZZZ000257ZZ1" And
      rfc <> "ZZZZ000401ZZ1" And rfc <> "ZZZZ000402ZZ1" And rfc <> "ZZZZ000403ZZ1" And rfc <> "ZZZZ000404ZZ1" And
      rfc <> "ZZZZ000405ZZ1" And rfc <> "ZZZZ000406ZZ1" And rfc <> "ZZZZ000407ZZ1" And rfc <> "ZZZZ000408ZZ1" And
      rfc <> "ZZZZ000409ZZ1" And rfc <> "ZZZZ000410ZZ1" And rfc <> "ZZZZ000411ZZ1" And rfc <> "ZZZZ000412ZZ1" And
      rfc <> "ZZZZ000409ZZ1" And rfc <> "ZZZZ000413ZZ1" And rfc <> "ZZZZ000414ZZ1" And rfc <> "ZZZZ000415ZZ1" And
      rfc <> "ZZZZ000416ZZ1" And rfc <> "ZZZZ000417ZZ1" And rfc <> "ZZZZ000418ZZ1" And rfc <> "ZZZZ000419ZZ1" And
      rfc <> "ZZZZ000420ZZ1" And rfc <> "ZZZZ000421ZZ1" And rfc <> "ZZZZ000422ZZ1" And rfc <> "ZZZZ000423ZZ1" And
      rfc <> "ZZZZ000424ZZ1" And rfc <> "ZZZZ000425ZZ1" And rfc <> "ZZZZ000426ZZ1" And rfc <> "ZZZZ000427ZZ1" And
      rfc <> "ZZZZ000428ZZ1" And rfc <> "ZZZZ000429ZZ1" And rfc <> "ZZZZ000430ZZ1" And rfc <> "ZZZZ000431ZZ1" And
      rfc <> "ZZZZ000432ZZ1" And rfc <> "ZZZZ000433ZZ1" And rfc <> "ZZZZ000434ZZ1" And rfc <> "ZZZZ000435ZZ1" And
      rfc <> "ZZZZ000436ZZ1" And rfc <> "ZZZZ000437ZZ1" And rfc <> "ZZZZ000438ZZ1" And rfc <> "ZZZZ000439ZZ1" And
      rfc <> "ZZZZ000440ZZ1" And rfc <> "ZZZZ000441ZZ1" And rfc <> "ZZZZ000442ZZ1" And rfc <> "ZZZZ000443ZZ1" And
      rfc <> "ZZZZ000444ZZ1" And rfc <> "ZZZZ000445ZZ1" And rfc <> "ZZZZ000446ZZ1" And rfc <> "ZZZZ000447ZZ1" And
      rfc <> "ZZZZ000448ZZ1" And rfc <> "ZZZZ000449ZZ1" And rfc <> "ZZZZ000429ZZ1" And rfc <> "ZZZZ000450ZZ1" And
      rfc <> "ZZZZ000451ZZ1" And rfc <> "ZZZZ000452ZZ1" And rfc <> "ZZZZ000453ZZ1" And rfc <> "ZZZZ000454ZZ1" And
      rfc <> "ZZZZ000455ZZ1" And rfc <> "ZZZZ000456ZZ1" And rfc <> "ZZZZ000457ZZ1" And rfc <> "ZZZZ000458ZZ1" And
      rfc <> "ZZZZ000459ZZ1" And rfc <> "ZZZZ000460ZZ1" And rfc <> "ZZZZ000452ZZ1" And rfc <> "ZZZZ000461ZZ1" And
      rfc <> "ZZZZ000462ZZ1" And rfc <> "ZZZZ000463ZZ1" And rfc <> "ZZZZ000464ZZ1" And rfc <> "ZZZZ000465ZZ1" And
      rfc <> "ZZZZ000466ZZ1" And rfc <> "ZZZZ000467ZZ1" And rfc <> "ZZZZ000468ZZ1" And rfc <> "ZZZZ000469ZZ1" And
      rfc <> "ZZZZ000470ZZ1" And rfc <> "ZZZZ000471ZZ1" And rfc <> "ZZZZ000472ZZ1" And rfc <> "ZZZZ000473ZZ1" And
      rfc <> "ZZZZ000474ZZ1" And rfc <> "ZZZZ000475ZZ1" And rfc <> "ZZZZ000476ZZ1" And rfc <> "ZZZZ000477ZZ1" And
      rfc <> "ZZZZ000478ZZ1" And rfc <> "ZZZZ000479ZZ1" And rfc <> "ZZZZ000480ZZ1" And rfc <> "ZZZZ000481ZZ1" And
      rfc <> "ZZZZ000482ZZ1" And rfc <> "ZZZZ000483ZZ1" And rfc <> "ZZZZ000484ZZ1" And rfc <> "ZZZZ000485ZZ1" And
       rfc <> "ZZZZ000486ZZ1") Then
            ' Reached only when no literal matched. For example, with rfc = "ZZZZ000999ZZ1" every
            ' <> term is True, the And chain is True, and the function reports that the value is
            ' not in the list. Empty, untrimmed and wrong-case inputs also land here, as described
            ' for the method. Returning here skips the final Return True, so a value is accepted
            ' only by failing the If test below. The caller receives no other signal, because no
            ' field, flag or exception records why the value was rejected.
            Return False
        End If
        ' Reached when at least one <> term was False, which happens only if rfc equals one of the
        ' listed literals. For rfc = "ZZZZ000001ZZ1", the first term is False, so the entire And
        ' chain is False, the If body is skipped and True is returned. A value that appears
        ' several times in the list takes this path just the same. The return value is the only
        ' output: nothing is stored or logged, so callers must act on the Boolean directly.
        Return True
    End Function

End Class
