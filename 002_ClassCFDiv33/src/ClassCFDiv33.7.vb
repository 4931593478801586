Option Explicit On
Partial Public NotInheritable Class ClassCFDiv33

    ''' <summary>
    ''' Reports whether the given taxpayer ID is one of the IDs listed below. It returns True on an
    ''' exact match and False otherwise. It is Shared and reads no other state, so the answer
    ''' depends only on the argument and the list written into this function. Any change to who is
    ''' activated means editing the list here and rebuilding.
    ''' </summary>
    Private Shared Function fnRFCActivado4(ByVal rfc As String) As Boolean
        ' Each term tests inequality and they are joined with And, which does not short-circuit,
        ' so every comparison runs and the condition holds only when the ID differs from all
        ' entries. For example, "ZZZZ000002AA1" makes the second term False, which makes the whole
        ' chain False and sends control to the Else branch. To add an ID, append another "And rfc
        ' <>" term before Then. To drop one, delete every term that holds it: some IDs appear more
        ' than once (ZZZZ000063AA1 twice), and any copy left behind still yields True.
        If rfc <> "ZZZZ000001AA1" And rfc <> "ZZZZ000002AA1" And rfc <> "ZZZZ000003AA1" And rfc <> "ZZZZ000004AA1" _
        And rfc <> "ZZZZ000005AA1" And rfc <> "ZZZZ000006AA1" And rfc <> "ZZZZ000007AA1" And rfc <> "ZZZZ000008AA1" _
        And rfc <> "ZZZZ000009AA1" And rfc <> "ZZZZ000010AA1" And rfc <> "ZZZZ000011AA1" And rfc <> "ZZZZ000012AA1" _
        And rfc <> "ZZZZ000013AA1" And rfc <> "ZZZZ000014AA1" And rfc <> "ZZZZ000015AA1" And rfc <> "ZZZZ000016AA1" _
        And rfc <> "ZZZZ000017AA1" And rfc <> "ZZZZ000018AA1" And rfc <> "ZZZZ000019AA1" And rfc <> "ZZZZ000020AA1" _
        And rfc <> "ZZZZ000021AA1" And rfc <> "ZZZZ000022AA1" And rfc <> "ZZZZ000023AA1" And rfc <> "ZZZZ000024AA1" _
        And rfc <> "ZZZZ000025AA1" And rfc <> "ZZZZ000026AA1" And rfc <> "ZZZZ000027AA1" And rfc <> "ZZZZ000028AA1" _
        And rfc <> "ZZZZ000029AA1" And rfc <> "ZZZZ000030AA1" And rfc <> "ZZZZ000031AA1" And rfc <> "ZZZZ000032AA1" _
        And rfc <> "ZZZZ000033AA1" And rfc <> "ZZZZ000034AA1" And rfc <> "ZZZZ000035AA1" And rfc <> "ZZZZ000036AA1" _
        And rfc <> "ZZZZ000037AA1" And rfc <> "ZZZZ000038AA1" And rfc <> "ZZZZ000039AA1" And rfc <> "ZZZZ000040AA1" _
        And rfc <> "ZZZZ000041AA1" _
        And rfc <> "ZZZZ000042AA1" And rfc <> "ZZZZ000043AA1" And rfc <> "ZZZZ000044AA1" And rfc <> "ZZZZ000045AA1" And rfc <> "ZZZZ000046AA1" _
        And rfc <> "ZZZZ000047AA1" And rfc <> "ZZZZ000048AA1" And rfc <> "ZZZZ000049AA1" And rfc <> "ZZZZ000050AA1" And rfc <> "ZZZZ000051AA1" _
        And rfc <> "ZZZZ000052AA1" And rfc <> "ZZZZ000053AA1" And rfc <> "ZZZZ000054AA1" And rfc <> "ZZZZ000055AA1" And rfc <> "ZZZZ000056AA1" _
        And rfc <> "ZZZZ000057AA1" And rfc <> "ZZZZ000058AA1" And rfc <> "ZZZZ000059AA1" And rfc <> "ZZZZ000060AA1" And rfc <> "ZZZZ000061AA1" _
        And rfc <> "ZZZZ000062AA1" And rfc <> "ZZZZ000063AA1" And rfc <> "ZZZZ000064AA1" And rfc <> "ZZZZ000065AA1" And rfc <> "ZZZZ000066AA1" _
        And rfc <> "ZZZZ000067AA1" And rfc <> "ZZZZ000068AA1" And rfc <> "ZZZZ000069AA1" And rfc <> "ZZZZ000070AA1" And rfc <> "ZZZZ000071AA1" _
        And rfc <> "ZZZZ000072AA1" And rfc <> "ZZZZ000073AA1" And rfc <> "ZZZZ000074AA1" And rfc <> "ZZZZ000075AA1" And rfc <> "ZZZZ000076AA1" _
        And rfc <> "ZZZZ000077AA1" And rfc <> "ZZZZ000078AA1" And rfc <> "ZZZZ000079AA1" And rfc <> "ZZZZ000080AA1" And rfc <> "ZZZZ000081AA1" _
        And rfc <> "ZZZZ000082AA1" And rfc <> "ZZZZ000083AA1" And rfc <> "ZZZZ000084AA1" And rfc <> "ZZZZ000085AA1" And rfc <> "ZZZZ000086AA1" _
        And rfc <> "ZZZZ000087AA1" And rfc <> "ZZZZ000088AA1" And rfc <> "ZZZZ000089AA1" And rfc <> "ZZZZ000090AA1" And rfc <> "ZZZZ000091AA1" _
        And rfc <> "ZZZZ000092AA1" And rfc <> "ZZZZ000093AA1" And rfc <> "ZZZZ000094AA1" And rfc <> "ZZZZ000095AA1" And rfc <> "ZZZZ000096AA1" _
        And rfc <> "ZZZZ000097AA1" And rfc <> "ZZZZ000098AA1" And rfc <> "ZZZZ000099AA1" And rfc <> "ZZZZ000100AA1" And rfc <> "ZZZZ000101AA1" _
        And rfc <> "ZZZZ000102AA1" And rfc <> "ZZZZ000103AA1" And rfc <> "ZZZZ000104AA1" And rfc <> "ZZZZ000105AA1" And rfc <> "ZZZZ000106AA1" _
        And rfc <> "ZZZZ000107AA1" And rfc <> "ZZZZ000108AA1" And rfc <> "ZZZZ000109AA1" And rfc <> "ZZZZ000110AA1" And rfc <> "ZZZZ000111AA1" _
        And rfc <> "ZZZZ000112AA1" And rfc <> "ZZZZ000063AA1" And rfc <> "ZZZZ000113AA1" And rfc <> "ZZZZ000114AA1" And rfc <> "ZZZZ000115AA1" _
        And rfc <> "ZZZZ000116AA1" And rfc <> "ZZZZ000117AA1" And rfc <> "ZZZZ000118AA1" And rfc <> "ZZZZ000119AA1" And rfc <> "ZZZZ000120AA1" _
        And rfc <> "ZZZZ000121AA1" And rfc <> "ZZZZ000122AA1" And rfc <> "ZZZZ000123AA1" And rfc <> "ZZZZ000124AA1" And rfc <> "ZZZZ000125AA1" _
        And rfc <> "ZZZZ000126AA1" And rfc <> "ZZZZ000127AA1" And rfc <> "ZZZZ000128AA1" And rfc <> "ZZZZ000129AA1" And rfc <> "ZZZZ000130AA1" _
        And rfc <> "ZZZZ000131AA1" And rfc <> "ZZZZ000132AA1" And rfc <> "ZZZZ000133AA1" And rfc <> "ZZZZ000134AA1" And rfc <> "ZZZZ000135AA1" _
        And rfc <> "ZZZZ000136AA1" And rfc <> "ZZZZ000137AA1" And rfc <> "ZZZZ000138AA1" And rfc <> "ZZZZ000139AA1" And rfc <> "ZZZZ000140AA1" _
        And rfc <> "ZZZZ000141AA1" And rfc <> "ZZZZ000142AA1" And rfc <> "ZZZZ000143AA1" And rfc <> "ZZZZ000144AA1" And rfc <> "ZZZZ000145AA1" _
        And rfc <> "ZZZZ000146AA1" And rfc <> "ZZZZ000147AA1" And rfc <> "ZZZZ000148AA1" And rfc <> "ZZZZ000149AA1" And rfc <> "ZZZZ000150AA1" _
        And rfc <> "ZZZZ000151AA1" And rfc <> "ZZZZ000152AA1" And rfc <> "ZZZZ000153AA1" And rfc <> "ZZZZ000154AA1" And rfc <> "ZZZZ000155AA1" _
        And rfc <> "ZZZZ000156AA1" And rfc <> "ZZZZ000157AA1" And rfc <> "ZZZZ000158AA1" And rfc <> "ZZZZ000159AA1" And rfc <> "ZZZZ000160AA1" _
        And rfc <> "ZZZZ000161AA1" And rfc <> "ZZZZ000162AA1" And rfc <> "ZZZZ000163AA1" And rfc <> "ZZZZ000164AA1" And rfc <> "ZZZZ000165AA1" _
        And rfc <> "ZZZZ000166AA1" And rfc <> "ZZZZ000167AA1" And rfc <> "ZZZZ000168AA1" And rfc <> "ZZZZ000169AA1" And rfc <> "ZZZZ000170AA1" _
        And rfc <> "ZZZZ000171AA1" And rfc <> "ZZZZ000172AA1" And rfc <> "ZZZZ000173AA1" And rfc <> "ZZZZ000174AA1" And rfc <> "ZZZZ000175AA1" _
        And rfc <> "ZZZZ000176AA1" And rfc <> "ZZZZ000177AA1" And rfc <> "ZZZZ000178AA1" And rfc <> "ZZZZ000179AA1" And rfc <> "ZZZZ000180AA1" _
        And rfc <> "ZZZZ000181AA1" And rfc <> "ZZZZ000182AA1" And rfc <> "ZZZZ000183AA1" And rfc <> "ZZZZ000184AA1" And rfc <> "ZZZZ000185AA1" _
        And rfc <> "ZZZZ000186AA1" And rfc <> "ZZZZ000169AA1" And rfc <> "ZZZZ000187AA1" And rfc <> "ZZZZ000188AA1" And rfc <> "ZZZZ000189AA1" _
        And rfc <> "ZZZZ000190AA1" And rfc <> "ZZZZ000183AA1" And rfc <> "ZZZZ000184AA1" And rfc <> "ZZZZ000185AA1" And rfc <> "ZZZZ000191AA1" _
        And rfc <> "ZZZZ000192AA1" And rfc <> "ZZZZ000193AA1" And rfc <> "ZZZZ000194AA1" And rfc <> "ZZZZ000195AA1" And rfc <> "ZZZZ000196AA1" _
        And rfc <> "ZZZZ000197AA1" And rfc <> "ZZZZ000198AA1" And rfc <> "ZZZZ000199AA1" _
        And rfc <> "ZZZZ000200AA1" And rfc <> "ZZZZ000201AA1" And rfc <> "ZZZZ000202AA1" _
        And rfc <> "ZZZZ000203AA1" And rfc <> "ZZZZ000204AA1" And rfc <> "ZZZZ000205AA1" And rfc <> "ZZZZ000206AA1" And rfc <> "ZZZZ000207AA1" _
        And rfc <> "ZZZZ000208AA1" And rfc <> "ZZZZ000209AA1" And rfc <> "ZZZZ000210AA1" And rfc <> "ZZZZ000211AA1" And rfc <> "ZZZZ000212AA1" _
        And rfc <> "ZZZZ000213AA1" And rfc <> "ZZZZ000214AA1" And rfc <> "ZZZZ000215AA1" And rfc <> "ZZZZ000216AA1" And rfc <> "ZZZZ000217AA1" _
        And rfc <> "ZZZZ000218AA1" And rfc <> "ZZZZ000219AA1" And rfc <> "ZZZZ000220AA1" And rfc <> "ZZZZ000220AA1" And rfc <> "ZZZZ000221AA1" _
        And rfc <> "ZZZZ000222AA1" And rfc <> "ZZZZ000223AA1" _
        And rfc <> "ZZZZ000224AA1" And rfc <> "ZZZZ000225AA1" And rfc <> "ZZZZ000226AA1" And rfc <> "ZZZZ000227AA1" And rfc <> "ZZZZ000228AA1" _
        And rfc <> "ZZZZ000229AA1" And rfc <> "ZZZZ000230AA1" And rfc <> "ZZZZ000231AA1" And rfc <> "ZZZZ000232AA1" And rfc <> "ZZZZ000233AA1" _
        And rfc <> "ZZZZ000234AA1" And rfc <> "ZZZZ000235AA1" And rfc <> "ZZZZ000236AA1" And rfc <> "ZZZZ000237AA1" And rfc <> "ZZZZ000238AA1" _
        And rfc <> "ZZZZ000239AA1" And rfc <> "ZZZZ000240AA1" And rfc <> "ZZZZ000241AA1" And rfc <> "ZZZZ000242AA1" And rfc <> "ZZZZ000243AA1" _
        And rfc <> "ZZZZ000244AA1" And rfc <> "ZZZZ000245AA1" And rfc <> "ZZZZ000246AA1" And rfc <> "ZZZZ000247AA1" And rfc <> "ZZZZ000248AA1" _
        And rfc <> "ZZZZ000249AA1" And rfc <> "ZZZZ000250AA1" And rfc <> "ZZZZ000251AA1" And rfc <> "ZZZZ000252AA1" And rfc <> "ZZZZ000253AA1" _
        And rfc <> "ZZZZ000254AA1" And rfc <> "ZZZZ000255AA1" And rfc <> "ZZZZ000256AA1" And rfc <> "ZZZZ000257AA1" And rfc <> "ZZZZ000258AA1" _
        And rfc <> "ZZZZ000259AA1" And rfc <> "ZZZZ000260AA1" And rfc <> "ZZZZ000261AA1" And rfc <> "ZZZZ000262AA1" And rfc <> "ZZZZ000256AA1" _
        And rfc <> "ZZZZ000263AA1" And rfc <> "ZZZZ000264AA1" And rfc <> "ZZZZ000265AA1" _
        And rfc <> "ZZZZ000266AA1" And rfc <> "ZZZZ000267AA1" And rfc <> "ZZZZ000268AA1" And rfc <> "ZZZZ000269AA1" And rfc <> "ZZZZ000270AA1" _
        And rfc <> "ZZZZ000271AA1" And rfc <> "ZZZZ000272AA1" And rfc <> "ZZZZ000273AA1" And rfc <> "ZZZZ000274AA1" And rfc <> "ZZZZ000275AA1" _
        And rfc <> "ZZZZ000276AA1" And rfc <> "ZZZZ000277AA1" And rfc <> "ZZZZ000278AA1" And rfc <> "ZZZZ000279AA1" And rfc <> "ZZZZ000280AA1" _
        And rfc <> "ZZZZ000281AA1" And rfc <> "ZZZZ000282AA1" And rfc <> "ZZZZ000283AA1" And rfc <> "ZZZZ000284AA1" And rfc <> "ZZZZ000285AA1" _
        And rfc <> "ZZZZ000286AA1" And rfc <> "ZZZZ000287AA1" And rfc <> "ZZZZ000288AA1" And rfc <> "ZZZZ000289AA1" And rfc <> "ZZZZ000290AA1" _
        And rfc <> "ZZZZ000291AA1" And rfc <> "ZZZZ000292AA1" _
        And rfc <> "ZZZZ000293AA1" And rfc <> "ZZZZ000294AA1" And rfc <> "ZZZZ000295AA1" And rfc <> "ZZZZ000296AA1" And rfc <> "ZZZZ000297AA1" _
        And rfc <> "ZZZZ000298AA1" And rfc <> "ZZZZ000299AA1" And rfc <> "ZZZZ000300AA1" And rfc <> "ZZZZ000301AA1" And rfc <> "ZZZZ000302AA1" _
        And rfc <> "ZZZZ000303AA1" And rfc <> "ZZZZ000304AA1" And rfc <> "ZZZZ000305AA1" And rfc <> "ZZZZ000306AA1" And rfc <> "ZZZZ000307AA1" _
        And rfc <> "ZZZZ000308AA1" And rfc <> "ZZZZ000309AA1" And rfc <> "ZZZZ000310AA1" And rfc <> "ZZZZ000311AA1" And rfc <> "ZZZZ000312AA1" _
        And rfc <> "ZZZZ000313AA1" And rfc <> "ZZZZ000314AA1" And rfc <> "ZZZZ000315AA1" And rfc <> "ZZZZ000316AA1" And rfc <> "ZZZZ000317AA1" _
        And rfc <> "ZZZZ000318AA1" And rfc <> "ZZZZ000319AA1" And rfc <> "ZZZZ000320AA1" And rfc <> "ZZZZ000321AA1" And rfc <> "ZZZZ000322AA1" _
        And rfc <> "ZZZZ000323AA1" And rfc <> "ZZZZ000324AA1" And rfc <> "ZZZZ000325AA1" And rfc <> "ZZZZ000326AA1" And rfc <> "ZZZZ000327AA1" _
        And rfc <> "ZZZZ000328AA1" And rfc <> "ZZZZ000329AA1" And rfc <> "ZZZZ000330AA1" And rfc <> "ZZZZ000331AA1" And rfc <> "ZZZZ000332AA1" _
        And rfc <> "ZZZZ000333AA1" _
        And rfc <> "ZZZZ000329AA1" And rfc <> "ZZZZ000334AA1" _
        And rfc <> "ZZZZ000299AA1" And rfc <> "ZZZZ000335AA1" And rfc <> "ZZZZ000336AA1" And rfc <> "ZZZZ000337AA1" _
        And rfc <> "ZZZZ000338AA1" And rfc <> "ZZZZ000274AA1" _
        And rfc <> "ZZZZ000339AA1" And rfc <> "ZZZZ000340AA1" And rfc <> "ZZZZ000341AA1" And rfc <> "ZZZZ000342AA1" And rfc <> "ZZZZ000343AA1" _
        And rfc <> "ZZZZ000344AA1" And rfc <> "ZZZZ000345AA1" And rfc <> "ZZZZ000346AA1" _
        And rfc <> "ZZZZ000347AA1" _
        And rfc <> "ZZZZ000348AA1" And rfc <> "ZZZZ000349AA1" _
        And rfc <> "ZZZZ000350AA1" _
        And rfc <> "ZZZZ000351AA1" _
        And rfc <> "ZZZZ000352AA1" _
        And rfc <> "ZZZZ000353AA1" And rfc <> "ZZZZ000354AA1" And rfc <> "ZZZZ000355AA1" And rfc <> "ZZZZ000356AA1" And rfc <> "ZZZZ000357AA1" _
        And rfc <> "ZZZZ000358AA1" And rfc <> "ZZZZ000359AA1" And rfc <> "ZZZZ000360AA1" And rfc <> "ZZZZ000361AA1" And rfc <> "ZZZZ000362AA1" _
        And rfc <> "ZZZZ000363AA1" And rfc <> "ZZZZ000364AA1" And rfc <> "ZZZZ000365AA1" And rfc <> "ZZZZ000366AA1" And rfc <> "ZZZZ000367AA1" _
        And rfc <> "ZZZZ000368AA1" And rfc <> "ZZZZ000369AA1" And rfc <> "ZZZZ000370AA1" And rfc <> "ZZZZ000371AA1" And rfc <> "ZZZZ000372AA1" _
        And rfc <> "ZZZZ000373AA1" And rfc <> "ZZZZ000374AA1" And rfc <> "ZZZZ000375AA1" And rfc <> "ZZZZ000376AA1" And rfc <> "ZZZZ000377AA1" _
        And rfc <> "ZZZZ000378AA1" And rfc <> "ZZZZ000379AA1" And rfc <> "ZZZZ000380AA1" And rfc <> "ZZZZ000381AA1" And rfc <> "ZZZZ000382AA1" _
        And rfc <> "ZZZZ000383AA1" And rfc <> "ZZZZ000384AA1" And rfc <> "ZZZZ000385AA1" And rfc <> "ZZZZ000386AA1" And rfc <> "ZZZZ000387AA1" _
        And rfc <> "ZZZZ000388AA1" And rfc <> "ZZZZ000389AA1" And rfc <> "ZZZZ000390AA1" And rfc <> "ZZZZ000391AA1" And rfc <> "ZZZZ000392AA1" _
        And rfc <> "ZZZZ000393AA1" And rfc <> "ZZZZ000394AA1" And rfc <> "ZZZZ000395AA1" And rfc <> "ZZZZ000396AA1" And rfc <> "ZZZZ000397AA1" _
        And rfc <> "ZZZZ000397AA1" And rfc <> "ZZZZ000398AA1" And rfc <> "ZZZZ000399AA1" And rfc <> "ZZZZ000400AA1" And rfc <> "ZZZZ000401AA1" _
        And rfc <> "ZZZZ000402AA1" And rfc <> "ZZZZ000391AA1" And rfc <> "ZZZZ000403AA1" And rfc <> "ZZZZ000404AA1" And rfc <> "ZZZZ000405AA1" _
        And rfc <> "ZZZZ000406AA1" And rfc <> "ZZZZ000407AA1" And rfc <> "ZZZZ000408AA1" And rfc <> "ZZZZ000409AA1" And rfc <> "ZZZZ000410AA1" _
        And rfc <> "ZZZZ000411AA1" And rfc <> "ZZZZ000412AA1" And rfc <> "ZZZZ000413AA1" And rfc <> "ZZZZ000414AA1" And rfc <> "ZZZZ000415AA1" _
        And rfc <> "ZZZZ000416AA1" And rfc <> "ZZZZ000417AA1" And rfc <> "ZZZZ000418AA1" And rfc <> "ZZZZ000419AA1" And rfc <> "ZZZZ000420AA1" _
        And rfc <> "ZZZZ000421AA1" And rfc <> "ZZZZ000422AA1" And rfc <> "ZZZZ000408AA1" And rfc <> "ZZZZ000423AA1" And rfc <> "ZZZZ000424AA1" _
        And rfc <> "ZZZZ000425AA1" And rfc <> "ZZZZ000426AA1" And rfc <> "ZZZZ000427AA1" And rfc <> "ZZZZ000428AA1" And rfc <> "ZZZZ000429AA1" _
        And rfc <> "ZZZZ000430AA1" And rfc <> "ZZZZ000428AA1" And rfc <> "ZZZZ000431AA1" And rfc <> "ZZZZ000432AA1" And rfc <> "ZZZZ000433AA1" _
        And rfc <> "ZZZZ000434AA1" And rfc <> "ZZZZ000435AA1" And rfc <> "ZZZZ000436AA1" And rfc <> "ZZZZ000437AA1" And rfc <> "ZZZZ000438AA1" _
        And rfc <> "ZZZZ000439AA1" And rfc <> "ZZZZ000440AA1" And rfc <> "ZZZZ000441AA1" And rfc <> "ZZZZ000442AA1" And rfc <> "ZZZZ000443AA1" _
        And rfc <> "ZZZZ000444AA1" And rfc <> "ZZZZ000445AA1" And rfc <> "ZZZZ000446AA1" And rfc <> "ZZZZ000447AA1" And rfc <> "ZZZZ000448AA1" _
        And rfc <> "ZZZZ000449AA1" And rfc <> "ZZZZ000450AA1" And rfc <> "ZZZZ000451AA1" And rfc <> "ZZZZ000452AA1" And rfc <> "ZZZZ000445AA1" _
        And rfc <> "ZZZZ000453AA1" And rfc <> "ZZZZ000454AA1" And rfc <> "ZZZZ000455AA1" And rfc <> "ZZZZ000454AA1" And rfc <> "ZZZZ000456AA1" _
        And rfc <> "ZZZZ000425AA1" And rfc <> "ZZZZ000457AA1" And rfc <> "ZZZZ000458AA1" And rfc <> "ZZZZ000459AA1" And rfc <> "ZZZZ000460AA1" _
        And rfc <> "ZZZZ000461AA1" And rfc <> "ZZZZ000462AA1" And rfc <> "ZZZZ000463AA1" _
        And rfc <> "ZZZZ000464AA1" And rfc <> "ZZZZ000465AA1" And rfc <> "ZZZZ000466AA1" And rfc <> "ZZZZ000467AA1" And rfc <> "ZZZZ000468AA1" _
        And rfc <> "ZZZZ000469AA1" And rfc <> "ZZZZ000470AA1" And rfc <> "ZZZZ000471AA1" And rfc <> "ZZZZ000472AA1" And rfc <> "ZZZZ000473AA1" _
        And rfc <> "ZZZZ000474AA1" And rfc <> "ZZZZ000475AA1" And rfc <> "ZZZZ000476AA1" And rfc <> "ZZZZ000477AA1" And rfc <> "ZZZZ000478AA1" _
        And rfc <> "ZZZZ000479AA1" And rfc <> "ZZZZ000480AA1" And rfc <> "ZZZZ000481AA1" And rfc <> "ZZZZ000482AA1" And rfc <> "ZZZZ000483AA1" _
        And rfc <> "ZZZZ000484AA1" _
        And rfc <> "ZZZZ000485AA1" _
        And rfc <> "ZZZZ000486AA1" _
        And rfc <> "ZZZZ000487AA1" And rfc <> "ZZZZ000488AA1" And rfc <> "ZZZZ000489AA1" And rfc <> "ZZZZ000490AA1" And rfc <> "ZZZZ000491AA1" _
        And rfc <> "ZZZZ000492AA1" And rfc <> "ZZZZ000493AA1" And rfc <> "ZZZZ000494AA1" And rfc <> "ZZZZ000495AA1" And rfc <> "ZZZZ000496AA1" _
        And rfc <> "ZZZZ000497AA1" And rfc <> "ZZZZ000498AA1" And rfc <> "ZZZZ000499AA1" And rfc <> "ZZZZ000500AA1" And rfc <> "ZZZZ000501AA1" _
        And rfc <> "ZZZZ000502AA1" And rfc <> "ZZZZ000440AA1" And rfc <> "ZZZZ000503AA1" And rfc <> "ZZZZ000504AA1" And rfc <> "ZZZZ000505AA1" _
        And rfc <> "ZZZZ000506AA1" And rfc <> "ZZZZ000507AA1" And rfc <> "ZZZZ000508AA1" _
        And rfc <> "ZZZZ000509AA1" And rfc <> "ZZZZ000510AA1" And _
        rfc <> "ZZZZ000511AA1" And rfc <> "ZZZZ000512AA1" And rfc <> "ZZZZ000513AA1" And rfc <> "ZZZZ000514AA1" And rfc <> "ZZZZ000515AA1" _
        And rfc <> "ZZZZ000516AA1" And rfc <> "ZZZZ000516AA1" And rfc <> "ZZZZ000517AA1" And rfc <> "ZZZZ000518AA1" And rfc <> "ZZZZ000519AA1" _
        And rfc <> "ZZZZ000520AA1" And rfc <> "ZZZZ000521AA1" And rfc <> "ZZZZ000522AA1" And rfc <> "ZZZZ000523AA1" And rfc <> "ZZZZ000524AA1" _
        And rfc <> "ZZZZ000525AA1" And rfc <> "ZZZZ000526AA1" And rfc <> "ZZZZ000527AA1" And rfc <> "ZZZZ000528AA1" And rfc <> "ZZZZ000529AA1" _
        And rfc <> "ZZZZ000530AA1" And rfc <> "ZZZZ000531AA1" And rfc <> "ZZZZ000532AA1" And rfc <> "ZZZZ000533AA1" And rfc <> "ZZZZ000534AA1" _
        And rfc <> "ZZZZ000535AA1" And rfc <> "ZZZZ000536AA1" _
        And rfc <> "ZZZZ000537AA1" And rfc <> "ZZZZ000267AA1" And rfc <> "ZZZZ000173AA1" _
        And rfc <> "ZZZZ000538AA1" And rfc <> "ZZZZ000539AA1" And rfc <> "ZZZZ000540AA1" And rfc <> "ZZZZ000541AA1" And rfc <> "ZZZZ000542AA1" _
        And rfc <> "ZZZZ000543AA1" And rfc <> "ZZZZ000544AA1" And rfc <> "ZZZZ000545AA1" And rfc <> "ZZZZ000546AA1" _
        And rfc <> "ZZZZ000547AA1" And rfc <> "ZZZZ000548AA1" And rfc <> "ZZZZ000549AA1" _
        And rfc <> "ZZZZ000550AA1" And rfc <> "ZZZZ000539AA1" And rfc <> "ZZZZ000551AA1" And rfc <> "ZZZZ000552AA1" And rfc <> "ZZZZ000553AA1" And rfc <> "ZZZZ000554AA1" Then
        ' Reached only when the ID differs from every listed entry, including when the input is
        ' Nothing, empty, differently cased or padded with spaces.
        Return False
    Else
        ' Reached as soon as the ID equals at least one entry, no matter how many times that entry
        ' is repeated in the list.
        Return True
    End If
End Function

End Class
