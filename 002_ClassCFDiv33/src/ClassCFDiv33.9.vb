Partial Public NotInheritable Class ClassCFDiv33
    ''' <summary>
    ''' Returns True only when rfc exactly equals one of the literals in the condition below, and
    ''' False for every other value. The method is Shared and reads no fields, so the result depends
    ''' on the argument alone and the same ID always gives the same answer. Nothing is trimmed or
    ''' normalised first, so a leading or trailing space or any other extra character makes an
    ''' otherwise listed ID fail.
    ''' </summary>
    Private Shared Function fnRFCActivado6(ByVal rfc As String) As Boolean

        ' By De Morgan's law, this chain of And-ed inequalities is True only when rfc differs from
        ' every literal. Adding an ID therefore means appending another rfc <> term, and switching
        ' to Or would invert the result. For example, "XAXA000001AA1" makes the first term False,
        ' so the whole condition is False and control falls through to Return True.
        ' "XAXA000001AA2" leaves every term True. VB's And does not short-circuit, so every
        ' comparison runs even after a match. The <> operator takes its case rule from the file's
        ' Option Compare setting, and Visual Basic compares Nothing as an empty string here.
        If rfc <> "XAXA000001AA1" And rfc <> "XAX000002AA1" And rfc <> "XAX000003AA1" And rfc <> "XAXA000004AA1" And _
           rfc <> "XAXA000005AA1" And rfc <> "XAXA000006AA1" And rfc <> "XAXA000007AA1" And rfc <> "XAXA000008AA1" And _
           rfc <> "XAXA000009AA1" And rfc <> "XAXA000010AA1" And rfc <> "XAXA000011AA1" And rfc <> "XAXA000012AA1" And _
           rfc <> "XAXA000013AA1" And rfc <> "XAXA000014AA1" And rfc <> "XAXA000015AA1" And rfc <> "XAX000016AA1" And _
           rfc <> "XAX000017AA1" And rfc <> "XAXA000018AA1" And rfc <> "XAXA000019AA1" And rfc <> "XAXA000020AA1" And _
           rfc <> "XAXA000021AA1" And rfc <> "XAXA000022AA1" And rfc <> "XAX000023AA1" And rfc <> "XAXA000024AA1" And _
           rfc <> "XAXA000020AA1" And rfc <> "XAXA000025AA1" And rfc <> "XAXA000026AA1" And rfc <> "XAXA000027AA1" And _
           rfc <> "XAXA000028AA1" And rfc <> "XAX000029AA1" And rfc <> "XAXA000030AA1" And rfc <> "XAXA000031AA1" And _
           rfc <> "XAXA000032AA1" And rfc <> "XAXA000033AA1" And rfc <> "XAXA000034AA1" And rfc <> "XAXA000035AA1" And _
           rfc <> "XAXA000036AA1" And rfc <> "XAXA000037AA1" And rfc <> "XAXA000027AA1" And rfc <> "XAXA000038AA1" And _
           rfc <> "XAX000039AA1" And rfc <> "XAX000040AA1" And rfc <> "XAX000041AA1" And rfc <> "XAXA000042AA1" And _
           rfc <> "XAX000043AA1" And rfc <> "XAX000044AA1" And rfc <> "XAXA000045AA1" And rfc <> "XAX000046AA1" And _
           rfc <> "XAXA000047AA1" And rfc <> "XAX000048AA1" And rfc <> "XAX000029AA1" And rfc <> "XAXA000049AA1" And _
           rfc <> "XAX000050AA1" And rfc <> "XAX000051AA1" And rfc <> "XAXA000052AA1" And rfc <> "XAXA000053AA1" And _
           rfc <> "XAX000054AA1" And rfc <> "XAXA000055AA1" And rfc <> "XAXA000056AA1" And rfc <> "XAXA000057AA1" And _
           rfc <> "XAXA000058AA1" And rfc <> "XAX000059AA1" And rfc <> "XAXA000060AA1" And rfc <> "XAX000061AA1" And _
           rfc <> "XAXA000062AA1" And rfc <> "XAXA000063AA1" And rfc <> "XAXA000064AA1" And rfc <> "XAXA000065AA1" And _
           rfc <> "XAXA000066AA1" And rfc <> "XAX000067AA1" And rfc <> "XAXA000068AA1" And rfc <> "XAXA000069AA1" And _
           rfc <> "XAXA000070AA1" And rfc <> "XAX000071AA1" And rfc <> "XAX000072AA1" And rfc <> "XAX000073AA1" And _
           rfc <> "XAXA000074AA1" And rfc <> "XAXA000075AA1" And rfc <> "XAX000076AA1" And rfc <> "XAX000077AA1" And _
           rfc <> "XAXA000078AA1" And rfc <> "XAXA000079AA1" And rfc <> "XAXA000080AA1" And rfc <> "XAX000081AA1" And _
           rfc <> "XAX000082AA1" And rfc <> "XAXA000083AA1" And rfc <> "XAXA000084AA1" And rfc <> "XAX000085AA1" And _
           rfc <> "XAX000085AA1" And rfc <> "XAXA000086AA1" And rfc <> "XAX000087AA1" And rfc <> "XAXA000088AA1" And _
           rfc <> "XAXA000089AA1" And rfc <> "XAXA000090AA1" And rfc <> "XAXA000091AA1" And rfc <> "XAXA000091AA1" And _
           rfc <> "XAXA000092AA1" And rfc <> "XAXA000093AA1" And rfc <> "XAXA000094AA1" And rfc <> "XAX000095AA1" And _
           rfc <> "XAX000096AA1" And rfc <> "XAX000097AA1" And rfc <> "XAX000097AA1" And rfc <> "XAXA000098AA1" And _
           rfc <> "XAXA000099AA1" And rfc <> "XAXA000100AA1" And rfc <> "XAXA000101AA1" And rfc <> "XAX000102AA1" And _
           rfc <> "XAX000103AA1" And rfc <> "XAX000104AA1" And rfc <> "XAXA000105AA1" And rfc <> "XAXA000106AA1" And _
           rfc <> "XAXA000107AA1" And rfc <> "XAXA000108AA1" And rfc <> "XAXA000109AA1" And rfc <> "XAX000110AA1" And _
           rfc <> "XAXA000109AA1" And rfc <> "XAXA000111AA1" And rfc <> "XAXA000112AA1" And rfc <> "XAXA000113AA1" And _
           rfc <> "XAX000110AA1" And rfc <> "XAXA000114AA1" And rfc <> "XAX000095AA1" And rfc <> "XAXA000115AA1" And _
           rfc <> "XAX000116AA1" And rfc <> "XAXA000091AA1" And rfc <> "XAXA000117AA1" And rfc <> "XAXA000118AA1" And _
           rfc <> "XAX000002AA1" And rfc <> "XAXA000119AA1" And rfc <> "XAX000120AA1" And rfc <> "XAXA000121AA1" And _
           rfc <> "XAX000071AA1" And rfc <> "XAXA000122AA1" And rfc <> "XAX000123AA1" And rfc <> "XAXA000124AA1" And _
           rfc <> "XAX000096AA1" And rfc <> "XAXA000125AA1" And rfc <> "XAXA000126AA1" And rfc <> "XAXA000127AA1" And _
           rfc <> "XAXA000128AA1" And rfc <> "XAXA000129AA1" And rfc <> "XAXA000130AA1" And rfc <> "XAXA000131AA1" And _
           rfc <> "XAXA000132AA1" And rfc <> "XAXA000133AA1" And rfc <> "XAXA000134AA1" And rfc <> "XAX000135AA1" And _
           rfc <> "XAXA000136AA1" And rfc <> "XAXA000137AA1" And rfc <> "XAX000138AA1" And rfc <> "XAX000139AA1" And _
           rfc <> "XAXA000140AA1" And rfc <> "XAXA000141AA1" And rfc <> "XAX000142AA1" And rfc <> "XAXA000143AA1" And _
           rfc <> "XAXA000144AA1" And rfc <> "XAXA000145AA1" And rfc <> "XAXA000146AA1" And rfc <> "XAXA000147AA1" And _
           rfc <> "XAXA000148AA1" And rfc <> "XAXA000149AA1" And rfc <> "XAXA000150AA1" And rfc <> "XAX000151AA1" And _
           rfc <> "XAXA000152AA1" And rfc <> "XAXA000153AA1" And rfc <> "XAX000154AA1" And rfc <> "XAXA000155AA1" And _
           rfc <> "XAXA000156AA1" And rfc <> "XAX000104AA1" And rfc <> "XAXA000157AA1" And rfc <> "XAXA000158AA1" And _
           rfc <> "XAX000159AA1" And rfc <> "XAXA000160AA1" And rfc <> "XAXA000160AA1" And rfc <> "XAXA000161AA1" And _
           rfc <> "XAXA000162AA1" And rfc <> "XAXA000163AA1" And rfc <> "XAXA000164AA1" And rfc <> "XAXA000156AA1" And _
           rfc <> "XAXA000165AA1" And rfc <> "XAXA000166AA1" And rfc <> "XAX000167AA1" And rfc <> "XAX000167AA1" And _
           rfc <> "XAXA000164AA1" And rfc <> "XAXA000158AA1" And rfc <> "XAX000168AA1" And rfc <> "XAXA000169AA1" And _
           rfc <> "XAX000170AA1" And rfc <> "XAXA000150AA1" And rfc <> "XAXA000171AA1" And rfc <> "XAXA000172AA1" And _
           rfc <> "XAXA000173AA1" And rfc <> "XAXA000174AA1" And rfc <> "XAXA000065AA1" And rfc <> "XAXA000175AA1" And _
           rfc <> "XAXA000176AA1" And rfc <> "XAX000177AA1" And rfc <> "XAXA000178AA1" And rfc <> "XAXA000179AA1" And _
           rfc <> "XAXA000180AA1" And rfc <> "XAX000181AA1" And rfc <> "XAXA000182AA1" And rfc <> "XAXA000183AA1" And _
           rfc <> "XAXA000184AA1" And rfc <> "XAXA000185AA1" And rfc <> "XAX000186AA1" And rfc <> "XAXA000187AA1" And _
           rfc <> "XAX000188AA1" And rfc <> "XAXA000189AA1" And rfc <> "XAXA000190AA1" And rfc <> "XAXA000191AA1" And _
           rfc <> "XAXA000192AA1" And rfc <> "XAXA000193AA1" And rfc <> "XAX000194AA1" And rfc <> "XAX000195AA1" And _
           rfc <> "XAXA000196AA1" And rfc <> "XAXA000197AA1" And rfc <> "XAXA000198AA1" And rfc <> "XAXA000199AA1" And _
           rfc <> "XAXA000200AA1" And rfc <> "XAXA000201AA1" And rfc <> "XAXA000202AA1" And rfc <> "XAXA000203AA1" And _
           rfc <> "XAX000204AA1" And rfc <> "XAXA000205AA1" And rfc <> "XAXA000206AA1" And rfc <> "XAXA000207AA1" And _
           rfc <> "XAXA000208AA1" And rfc <> "XAX000209AA1" And rfc <> "XAXA000210AA1" And rfc <> "XAXA000211AA1" And _
           rfc <> "XAXA000212AA1" And rfc <> "XAXA000213AA1" And rfc <> "XAXA000214AA1" And rfc <> "XAXA000215AA1" And _
           rfc <> "XAX000216AA1" And rfc <> "XAX000217AA1" And rfc <> "XAXA000218AA1" And rfc <> "XAXA000219AA1" And _
           rfc <> "XAX000220AA1" And rfc <> "XAX000003AA1" And rfc <> "XAXA000221AA1" And rfc <> "XAXA000222AA1" And _
           rfc <> "XAX000223AA1" And rfc <> "XAXA000224AA1" And rfc <> "XAXA000225AA1" And rfc <> "XAXA000226AA1" And _
           rfc <> "XAXA000227AA1" And rfc <> "XAXA000228AA1" And rfc <> "XAXA000229AA1" And rfc <> "XAXA000230AA1" And _
           rfc <> "XAXA000231AA1" And rfc <> "XAXA000232AA1" And rfc <> "XAXA000233AA1" And rfc <> "XAX000234AA1" And _
           rfc <> "XAXA000235AA1" And rfc <> "XAXA000236AA1" And rfc <> "XAX000237AA1" And rfc <> "XAX000238AA1" And _
           rfc <> "XAXA000239AA1" And rfc <> "XAXA000240AA1" And rfc <> "XAXA000239AA1" And rfc <> "XAX000241AA1" And _
           rfc <> "XAXA000242AA1" And rfc <> "XAX000243AA1" And rfc <> "XAXA000244AA1" And rfc <> "XAXA000245AA1" And _
           rfc <> "XAXA000246AA1" And rfc <> "XAXA000247AA1" And rfc <> "XAXA000248AA1" And rfc <> "XAXA000249AA1" And _
           rfc <> "XAXA000221AA1" And rfc <> "XAXA000221AA1" And rfc <> "XAXA000250AA1" And rfc <> "XAXA000251AA1" And _
           rfc <> "XAXA000252AA1" And rfc <> "XAXA000253AA1" And rfc <> "XAXA000254AA1" And rfc <> "XAXA000255AA1" And _
           rfc <> "XAX000256AA1" And rfc <> "XAXA000257AA1" And rfc <> "XAX000258AA1" And rfc <> "XAX000259AA1" And _
           rfc <> "XAXA000260AA1" And rfc <> "XAXA000261AA1" And rfc <> "XAXA000262AA1" And rfc <> "XAXA000263AA1" And _
           rfc <> "XAXA000264AA1" And rfc <> "XAXA000265AA1" And rfc <> "XAXA000266AA1" And rfc <> "XAX000267AA1" And _
           rfc <> "XAX000268AA1" And rfc <> "XAXA000269AA1" And rfc <> "XAXA000270AA1" And rfc <> "XAXA000271AA1" And _
           rfc <> "XAXA000272AA1" And rfc <> "XAXA000273AA1" And rfc <> "XAXA000274AA1" And rfc <> "XAXA000275AA1" And _
           rfc <> "XAXA000276AA1" And rfc <> "XAXA000277AA1" And rfc <> "XAXA000278AA1" And rfc <> "XAXA000279AA1" And _
           rfc <> "XAXA000280AA1" And rfc <> "XAXA000281AA1" And rfc <> "XAX000282AA1" And rfc <> "XAX000283AA1" And _
           rfc <> "XAXA000284AA1" And rfc <> "XAXA000285AA1" And rfc <> "XAX000286AA1" And rfc <> "XAX000287AA1" And _
           rfc <> "XAXA000288AA1" And rfc <> "XAX000289AA1" And rfc <> "XAXA000290AA1" And rfc <> "XAXA000291AA1" And _
           rfc <> "XAXA000292AA1" And rfc <> "XAX000293AA1" And rfc <> "XAXA000294AA1" And rfc <> "XAXA000295AA1" And _
           rfc <> "XAX000296AA1" And rfc <> "XAX000297AA1" And rfc <> "XAXA000298AA1" And rfc <> "XAXA000227AA1" And _
           rfc <> "XAXA000299AA1" And rfc <> "XAXA000300AA1" And rfc <> "XAXA000301AA1" And rfc <> "XAXA000302AA1" And _
           rfc <> "XAX000303AA1" And rfc <> "XAX000304AA1" And rfc <> "XAXA000305AA1" And rfc <> "XAXA000306AA1" And _
           rfc <> "XAXA000298AA1" And rfc <> "XAXA000307AA1" And rfc <> "XAX000308AA1" And rfc <> "XAXA000309AA1" And _
           rfc <> "XAXA000310AA1" And rfc <> "XAXA000311AA1" And rfc <> "XAXA000312AA1" And rfc <> "XAXA000313AA1" And _
           rfc <> "XAXA000314AA1" And rfc <> "XAXA000315AA1" And rfc <> "XAXA000316AA1" And rfc <> "XAXA000317AA1" And _
           rfc <> "XAXA000318AA1" And rfc <> "XAXA000319AA1" And rfc <> "XAX000320AA1" And rfc <> "XAXA000321AA1" And _
           rfc <> "XAXA000322AA1" And rfc <> "XAXA000323AA1" And rfc <> "XAXA000324AA1" And rfc <> "XAXA000325AA1" And _
           rfc <> "XAXA000326AA1" And rfc <> "XAXA000327AA1" And rfc <> "XAXA000328AA1" And rfc <> "XAXA000329AA1" And _
           rfc <> "XAX000330AA1" And rfc <> "XAX000331AA1" And rfc <> "XAXA000332AA1" And rfc <> "XAXA000333AA1" And _
           rfc <> "XAXA000334AA1" And rfc <> "XAXA000335AA1" And rfc <> "XAXA000336AA1" And rfc <> "XAXA000333AA1" And _
           rfc <> "XAX000337AA1" And rfc <> "XAX000082AA1" And rfc <> "XAXA000338AA1" And rfc <> "XAXA000335AA1" And _
           rfc <> "XAX000339AA1" And rfc <> "XAXA000340AA1" And rfc <> "XAXA000341AA1" And rfc <> "XAXA000342AA1" And _
           rfc <> "XAXA000343AA1" And rfc <> "XAXA000344AA1" And rfc <> "XAXA000345AA1" And rfc <> "XAXA000346AA1" And _
           rfc <> "XAX000347AA1" And rfc <> "XAXA000348AA1" And rfc <> "XAXA000349AA1" And rfc <> "XAX000350AA1" And _
           rfc <> "XAXA000351AA1" And rfc <> "XAXA000352AA1" And rfc <> "XAXA000353AA1" And rfc <> "XAXA000354AA1" And _
           rfc <> "XAXA000355AA1" And rfc <> "XAXA000356AA1" And rfc <> "XAXA000357AA1" And rfc <> "XAX000358AA1" And _
           rfc <> "XAXA000359AA1" And rfc <> "XAXA000360AA1" And rfc <> "XAXA000361AA1" And rfc <> "XAXA000362AA1" And _
           rfc <> "XAX000363AA1" And rfc <> "XAXA000364AA1" And rfc <> "XAXA000342AA1" And rfc <> "XAXA000365AA1" And _
           rfc <> "XAXA000354AA1" And rfc <> "XAXA000366AA1" And rfc <> "XAX000367AA1" And rfc <> "XAXA000368AA1" And _
           rfc <> "XAXA000369AA1" And rfc <> "XAXA000370AA1" And rfc <> "XAX000363AA1" And rfc <> "XAXA000371AA1" And _
           rfc <> "XAX000372AA1" And rfc <> "XAX000330AA1" And rfc <> "XAX000373AA" And rfc <> "XAX000374AA1" And _
           rfc <> "XAXA000375AA1" And rfc <> "XAX000376AA1" And rfc <> "XAXA000377AA1" And rfc <> "XAXA000378AA1" And _
           rfc <> "XAXA000379AA1" And rfc <> "XAXA000380AA1" And rfc <> "XAXA000381AA1" And rfc <> "XAXA000382AA1" And _
           rfc <> "XAXA000383AA1" And rfc <> "XAXA000384AA1" And rfc <> "XAXA000385AA1" And rfc <> "XAXA000386AA1" And _
           rfc <> "XAX000387AA1" And rfc <> "XAX000388AA1" And rfc <> "XAX000389AA1" And rfc <> "XAXA000390AA1" And _
           rfc <> "XAXA000391AA1" And rfc <> "XAXA000392AA1" And rfc <> "XAXA000393AA1" And rfc <> "XAXA000394AA1" And _
           rfc <> "XAXA000395AA1" And rfc <> "XAXA000396AA1" And rfc <> "XAX000397AA1" And rfc <> "XAXA000398AA1" And _
           rfc <> "XAXA000399AA1" And rfc <> "XAXA000400AA1" And rfc <> "XAXA000401AA1" And rfc <> "XAXA000392AA1" And _
           rfc <> "XAXA000402AA1" And rfc <> "XAXA000403AA1" And rfc <> "XAXA000404AA1" And rfc <> "XAXA000405AA1" And _
           rfc <> "XAXA000406AA1" And rfc <> "XAXA000407AA1" And rfc <> "XAXA000408AA1" And rfc <> "XAXA000409AA1" And _
           rfc <> "XAXA000410AA1" And rfc <> "XAXA000378AA1" And rfc <> "XAXA000411AA1" And rfc <> "XAXA000412AA1" And _
           rfc <> "XAXA000413AA1" And rfc <> "XAXA000414AA1" And rfc <> "XAX000415AA1" And rfc <> "XAXA000416AA1" And _
           rfc <> "XAXA000417AA1" And rfc <> "XAXA000418AA1" And rfc <> "XAXA000419AA1" And rfc <> "XAXA000420AA1" And _
           rfc <> "XAX000421AA1" And rfc <> "XAXA000422AA1" And rfc <> "XAXA000423AA1" And rfc <> "XAX000424AA1" And _
           rfc <> "XAXA000425AA1" And rfc <> "XAX000426AA1" And rfc <> "XAXA000427AA1" And rfc <> "XAXA000428AA1" And _
           rfc <> "XAXA000429AA1" And rfc <> "XAXA000430AA1" And rfc <> "XAX000431AA1" And rfc <> "XAXA000432AA1" And _
           rfc <> "XAXA000433AA1" And rfc <> "XAXA000434AA1" And rfc <> "XCXX010101001" And rfc <> "XAX000435AA1" And _
           rfc <> "XAXA000436AA1" And rfc <> "XAX000431AA1" And rfc <> "XAXA000208AA1" And rfc <> "XAXA000437AA1" And _
           rfc <> "XAXA000438AA1" And rfc <> "XAXA000439AA1" And rfc <> "XAXA000440AA1" And rfc <> "XAXA000441AA1" And _
           rfc <> "XAXA000442AA1" And rfc <> "XAXA000443AA1" And rfc <> "XAXA000444AA1" And rfc <> "XAXA000445AA1" And _
           rfc <> "XAX000446AA1" And rfc <> "XAX000447AA1" And rfc <> "XAXA000448AA1" And rfc <> "XAXA000449AA1" And _
           rfc <> "XAXA000450AA1" And rfc <> "XAXA000451AA1" And rfc <> "XAXA000452AA1" And rfc <> "XAX000447AA1" And _
           rfc <> "XAXA000453AA1" And rfc <> "XAX000454AA1" And rfc <> "XAXA000455AA1" And rfc <> "XAXA000456AA1" And _
           rfc <> "XAXA000457AA1" And rfc <> "XAXA000458AA1" And rfc <> "XAXA000459AA1" And rfc <> "XAXA000460AA1" And _
           rfc <> "XAXA000461AA1" And rfc <> "XAX000462AA1" And rfc <> "XAXA000463AA1" And rfc <> "XAX000464AA1" And _
           rfc <> "XAXA000465AA1" And rfc <> "XAXA000466AA1" And rfc <> "XAXA000467AA1" And rfc <> "XAXA000468AA1" And _
           rfc <> "XAXA000459AA1" And rfc <> "XAX000469AA1" And rfc <> "XAXA000470AA1" And rfc <> "XAXA000471AA1" And _
           rfc <> "XAX000472AA1" And rfc <> "XAXA000473AA1" And rfc <> "XAXA000474AA1" And rfc <> "XAXA000475AA1" And _
           rfc <> "XAXA000476AA1" And rfc <> "XAXA000476AA1" And rfc <> "XAXA000477AA1" And rfc <> "XAXA000478AA1" And _
           rfc <> "XAXA000479AA1" And rfc <> "XAXA000480AA1" And rfc <> "XAXA000481AA1" And rfc <> "XAXA000482AA1" And _
           rfc <> "XAXA000475AA1" And rfc <> "XAXA000483AA1" And rfc <> "XAXA000484AA1" And rfc <> "XAX000485AA1" And _
           rfc <> "XAXA000486AA1" And rfc <> "XAXA000487AA1" And rfc <> "XAXA000488AA1" And rfc <> "XAXA000489AA1" And _
           rfc <> "XAXA000490AA1" And rfc <> "XAXA000491AA1" And rfc <> "XAXA000492AA1" And rfc <> "XAXA000493AA1" And _
           rfc <> "XAXA000494AA1" And rfc <> "XAX000495AA1" And rfc <> "XAX000496AA1" And rfc <> "XAX000497AA1" And _
           rfc <> "XAXA000498AA1" And rfc <> "XAXA000499AA1" And rfc <> "XAX000497AA1" And rfc <> "XAXA000500AA1" And _
           rfc <> "XAXA000501AA1" And rfc <> "XAXA000502AA1" And rfc <> "XAXA000503AA1" And rfc <> "XAXA000504AA1" And _
           rfc <> "XAXA000505AA1" And rfc <> "XAXA000506AA1" And rfc <> "XAXA000507AA1" And rfc <> "XAXA000508AA1" And _
           rfc <> "XAXA000509AA1" And rfc <> "XAXA000510AA1" And rfc <> "XAXA000511AA1" Then
            ' Reached only when no literal matched. Callers get False for an unlisted, empty or
            ' Nothing ID, never an exception.
            Return False
        End If

        ' Reached only when at least one comparison was False, meaning rfc equals a listed
        ' literal. A literal that appears more than once in the list is accepted the same way as
        ' one that appears once.
        Return True
    End Function

End Class
