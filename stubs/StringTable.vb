' Stand-in for the program's hidden string table (App.Strings.StringTable), which the repository
' does not hold. It restores none of the program's strings: each member returns its own name.
Namespace Global.App.Strings
    Public NotInheritable Class StringTable
        Public Shared Function GetString9() As String
            Return "GetString9"
        End Function
        Public Shared Function GetString15() As String
            Return "GetString15"
        End Function
        Public Shared Function GetString24() As String
            Return "GetString24"
        End Function
        Public Shared Function GetString29() As String
            Return "GetString29"
        End Function
        Public Shared Function GetString35() As String
            Return "GetString35"
        End Function
        Public Shared Function GetString39() As String
            Return "GetString39"
        End Function
        Public Shared Function GetString40() As String
            Return "GetString40"
        End Function
        Public Shared Function GetString41() As String
            Return "GetString41"
        End Function
        Public Shared Function GetString49() As String
            Return "GetString49"
        End Function
        Public Shared Function GetString50() As String
            Return "GetString50"
        End Function
        Public Shared Function GetString62() As String
            Return "GetString62"
        End Function
        Public Shared Function GetString63() As String
            Return "GetString63"
        End Function
        Public Shared Function GetString64() As String
            Return "GetString64"
        End Function
        Public Shared Function GetString65() As String
            Return "GetString65"
        End Function
        Public Shared Function GetString66() As String
            Return "GetString66"
        End Function
        Public Shared Function GetString67() As String
            Return "GetString67"
        End Function
        Public Shared Function GetString68() As String
            Return "GetString68"
        End Function
        Public Shared Function GetString69() As String
            Return "GetString69"
        End Function
        Public Shared Function GetString70() As String
            Return "GetString70"
        End Function
        Public Shared Function GetString71() As String
            Return "GetString71"
        End Function
        Public Shared Function GetString72() As String
            Return "GetString72"
        End Function
        Public Shared Function GetString73() As String
            Return "GetString73"
        End Function
        Public Shared Function GetString74() As String
            Return "GetString74"
        End Function
        Public Shared Function GetString75() As String
            Return "GetString75"
        End Function
        Public Shared Function GetString76() As String
            Return "GetString76"
        End Function
        Public Shared Function GetString77() As String
            Return "GetString77"
        End Function
        Public Shared Function GetString78() As String
            Return "GetString78"
        End Function
        Public Shared Function GetString79() As String
            Return "GetString79"
        End Function
        Public Shared Function GetString80() As String
            Return "GetString80"
        End Function
        Public Shared Function GetString81() As String
            Return "GetString81"
        End Function
        Public Shared Function GetString82() As String
            Return "GetString82"
        End Function
        Public Shared Function GetString83() As String
            Return "GetString83"
        End Function
        Public Shared Function GetString84() As String
            Return "GetString84"
        End Function
        Public Shared Function GetString85() As String
            Return "GetString85"
        End Function
        Public Shared Function GetString86() As String
            Return "GetString86"
        End Function
        Public Shared Function GetString87() As String
            Return "GetString87"
        End Function
        Public Shared Function GetString88() As String
            Return "GetString88"
        End Function
        Public Shared Function GetString89() As String
            Return "GetString89"
        End Function
        Public Shared Function GetString90() As String
            Return "GetString90"
        End Function
        Public Shared Function GetString91() As String
            Return "GetString91"
        End Function
        Public Shared Function GetString92() As String
            Return "GetString92"
        End Function
        Public Shared Function GetString93() As String
            Return "GetString93"
        End Function
        Public Shared Function GetString94() As String
            Return "GetString94"
        End Function
        Public Shared Function GetString95() As String
            Return "GetString95"
        End Function
        Public Shared Function GetString96() As String
            Return "GetString96"
        End Function
        Public Shared Function GetString97() As String
            Return "GetString97"
        End Function
        Public Shared Function GetString98() As String
            Return "GetString98"
        End Function
        Public Shared Function GetString99() As String
            Return "GetString99"
        End Function
        Public Shared Function GetString100() As String
            Return "GetString100"
        End Function
        Public Shared Function GetString101() As String
            Return "GetString101"
        End Function
        Public Shared Function GetString102() As String
            Return "GetString102"
        End Function
        Public Shared Function GetString103() As String
            Return "GetString103"
        End Function
        Public Shared Function GetString104() As String
            Return "GetString104"
        End Function
        Public Shared Function GetString106() As String
            Return "GetString106"
        End Function
        Public Shared Function GetString113() As String
            Return "GetString113"
        End Function
        Public Shared Function GetString114() As String
            Return "GetString114"
        End Function
        Public Shared Function GetString115() As String
            Return "GetString115"
        End Function
        Public Shared Function GetString116() As String
            Return "GetString116"
        End Function
        Public Shared Function GetString117() As String
            Return "GetString117"
        End Function
        Public Shared Function GetString118() As String
            Return "GetString118"
        End Function
        Public Shared Function GetString119() As String
            Return "GetString119"
        End Function
        Public Shared Function GetString120() As String
            Return "GetString120"
        End Function
        Public Shared Function GetString121() As String
            Return "GetString121"
        End Function
        Public Shared Function GetString122() As String
            Return "GetString122"
        End Function
        Public Shared Function GetString123() As String
            Return "GetString123"
        End Function
        Public Shared Function GetString124() As String
            Return "GetString124"
        End Function
        Public Shared Function GetString125() As String
            Return "GetString125"
        End Function
        Public Shared Function GetString126() As String
            Return "GetString126"
        End Function
        Public Shared Function GetString127() As String
            Return "GetString127"
        End Function
        Public Shared Function GetString128() As String
            Return "GetString128"
        End Function
        Public Shared Function GetString129() As String
            Return "GetString129"
        End Function
        Public Shared Function GetString130() As String
            Return "GetString130"
        End Function
        Public Shared Function GetString131() As String
            Return "GetString131"
        End Function
        Public Shared Function GetString132() As String
            Return "GetString132"
        End Function
        Public Shared Function GetString133() As String
            Return "GetString133"
        End Function
        Public Shared Function GetString134() As String
            Return "GetString134"
        End Function
        Public Shared Function GetString135() As String
            Return "GetString135"
        End Function
        Public Shared Function GetString136() As String
            Return "GetString136"
        End Function
        Public Shared Function GetString137() As String
            Return "GetString137"
        End Function
        Public Shared Function GetString138() As String
            Return "GetString138"
        End Function
        Public Shared Function GetString139() As String
            Return "GetString139"
        End Function
        Public Shared Function GetString140() As String
            Return "GetString140"
        End Function
        Public Shared Function GetString141() As String
            Return "GetString141"
        End Function
        Public Shared Function GetString142() As String
            Return "GetString142"
        End Function
        Public Shared Function GetString143() As String
            Return "GetString143"
        End Function
        Public Shared Function GetString144() As String
            Return "GetString144"
        End Function
        Public Shared Function GetString145() As String
            Return "GetString145"
        End Function
        Public Shared Function GetString146() As String
            Return "GetString146"
        End Function
        Public Shared Function GetString147() As String
            Return "GetString147"
        End Function
        Public Shared Function GetString148() As String
            Return "GetString148"
        End Function
        Public Shared Function GetString149() As String
            Return "GetString149"
        End Function
        Public Shared Function GetString150() As String
            Return "GetString150"
        End Function
        Public Shared Function GetString151() As String
            Return "GetString151"
        End Function
        Public Shared Function GetString152() As String
            Return "GetString152"
        End Function
        Public Shared Function GetString153() As String
            Return "GetString153"
        End Function
        Public Shared Function GetString154() As String
            Return "GetString154"
        End Function
        Public Shared Function GetString155() As String
            Return "GetString155"
        End Function
        Public Shared Function GetString156() As String
            Return "GetString156"
        End Function
        Public Shared Function GetString157() As String
            Return "GetString157"
        End Function
        Public Shared Function GetString158() As String
            Return "GetString158"
        End Function
        Public Shared Function GetString159() As String
            Return "GetString159"
        End Function
        Public Shared Function GetString160() As String
            Return "GetString160"
        End Function
        Public Shared Function GetString161() As String
            Return "GetString161"
        End Function
        Public Shared Function GetString162() As String
            Return "GetString162"
        End Function
        Public Shared Function GetString163() As String
            Return "GetString163"
        End Function
        Public Shared Function GetString164() As String
            Return "GetString164"
        End Function
        Public Shared Function GetString165() As String
            Return "GetString165"
        End Function
        Public Shared Function GetString166() As String
            Return "GetString166"
        End Function
        Public Shared Function GetString167() As String
            Return "GetString167"
        End Function
        Public Shared Function GetString168() As String
            Return "GetString168"
        End Function
        Public Shared Function GetString169() As String
            Return "GetString169"
        End Function
        Public Shared Function GetString170() As String
            Return "GetString170"
        End Function
        Public Shared Function GetString171() As String
            Return "GetString171"
        End Function
        Public Shared Function GetString172() As String
            Return "GetString172"
        End Function
        Public Shared Function GetString173() As String
            Return "GetString173"
        End Function
        Public Shared Function GetString174() As String
            Return "GetString174"
        End Function
        Public Shared Function GetString175() As String
            Return "GetString175"
        End Function
        Public Shared Function GetString176() As String
            Return "GetString176"
        End Function
        Public Shared Function GetString177() As String
            Return "GetString177"
        End Function
        Public Shared Function GetString178() As String
            Return "GetString178"
        End Function
        Public Shared Function GetString180() As String
            Return "GetString180"
        End Function
        Public Shared Function GetString181() As String
            Return "GetString181"
        End Function
        Public Shared Function GetString182() As String
            Return "GetString182"
        End Function
        Public Shared Function GetString184() As String
            Return "GetString184"
        End Function
        Public Shared Function GetString202() As String
            Return "GetString202"
        End Function
        Public Shared Function GetString206() As String
            Return "GetString206"
        End Function
        Public Shared Function GetString210() As String
            Return "GetString210"
        End Function
        Public Shared Function GetString211() As String
            Return "GetString211"
        End Function
        Public Shared Function GetString212() As String
            Return "GetString212"
        End Function
        Public Shared Function GetString213() As String
            Return "GetString213"
        End Function
        Public Shared Function GetString214() As String
            Return "GetString214"
        End Function
        Public Shared Function GetString215() As String
            Return "GetString215"
        End Function
        Public Shared Function GetString216() As String
            Return "GetString216"
        End Function
        Public Shared Function GetString217() As String
            Return "GetString217"
        End Function
        Public Shared Function GetString218() As String
            Return "GetString218"
        End Function
        Public Shared Function GetString219() As String
            Return "GetString219"
        End Function
        Public Shared Function GetString220() As String
            Return "GetString220"
        End Function
        Public Shared Function GetString221() As String
            Return "GetString221"
        End Function
        Public Shared Function GetString222() As String
            Return "GetString222"
        End Function
        Public Shared Function GetString223() As String
            Return "GetString223"
        End Function
        Public Shared Function GetString224() As String
            Return "GetString224"
        End Function
        Public Shared Function GetString225() As String
            Return "GetString225"
        End Function
        Public Shared Function GetString226() As String
            Return "GetString226"
        End Function
        Public Shared Function GetString227() As String
            Return "GetString227"
        End Function
        Public Shared Function GetString228() As String
            Return "GetString228"
        End Function
        Public Shared Function GetString229() As String
            Return "GetString229"
        End Function
        Public Shared Function GetString230() As String
            Return "GetString230"
        End Function
        Public Shared Function GetString231() As String
            Return "GetString231"
        End Function
        Public Shared Function GetString232() As String
            Return "GetString232"
        End Function
        Public Shared Function GetString233() As String
            Return "GetString233"
        End Function
        Public Shared Function GetString234() As String
            Return "GetString234"
        End Function
        Public Shared Function GetString235() As String
            Return "GetString235"
        End Function
        Public Shared Function GetString236() As String
            Return "GetString236"
        End Function
        Public Shared Function GetString237() As String
            Return "GetString237"
        End Function
        Public Shared Function GetString238() As String
            Return "GetString238"
        End Function
        Public Shared Function GetString239() As String
            Return "GetString239"
        End Function
        Public Shared Function GetString240() As String
            Return "GetString240"
        End Function
        Public Shared Function GetString241() As String
            Return "GetString241"
        End Function
        Public Shared Function GetString242() As String
            Return "GetString242"
        End Function
        Public Shared Function GetString243() As String
            Return "GetString243"
        End Function
        Public Shared Function GetString244() As String
            Return "GetString244"
        End Function
        Public Shared Function GetString245() As String
            Return "GetString245"
        End Function
        Public Shared Function GetString246() As String
            Return "GetString246"
        End Function
        Public Shared Function GetString247() As String
            Return "GetString247"
        End Function
        Public Shared Function GetString248() As String
            Return "GetString248"
        End Function
        Public Shared Function GetString249() As String
            Return "GetString249"
        End Function
        Public Shared Function GetString250() As String
            Return "GetString250"
        End Function
        Public Shared Function GetString251() As String
            Return "GetString251"
        End Function
        Public Shared Function GetString252() As String
            Return "GetString252"
        End Function
        Public Shared Function GetString253() As String
            Return "GetString253"
        End Function
        Public Shared Function GetString254() As String
            Return "GetString254"
        End Function
        Public Shared Function GetString255() As String
            Return "GetString255"
        End Function
        Public Shared Function GetString256() As String
            Return "GetString256"
        End Function
        Public Shared Function GetString257() As String
            Return "GetString257"
        End Function
        Public Shared Function GetString258() As String
            Return "GetString258"
        End Function
        Public Shared Function GetString259() As String
            Return "GetString259"
        End Function
        Public Shared Function GetString260() As String
            Return "GetString260"
        End Function
        Public Shared Function GetString261() As String
            Return "GetString261"
        End Function
        Public Shared Function GetString262() As String
            Return "GetString262"
        End Function
        Public Shared Function GetString263() As String
            Return "GetString263"
        End Function
        Public Shared Function GetString264() As String
            Return "GetString264"
        End Function
        Public Shared Function GetString265() As String
            Return "GetString265"
        End Function
        Public Shared Function GetString266() As String
            Return "GetString266"
        End Function
        Public Shared Function GetString267() As String
            Return "GetString267"
        End Function
        Public Shared Function GetString268() As String
            Return "GetString268"
        End Function
        Public Shared Function GetString269() As String
            Return "GetString269"
        End Function
        Public Shared Function GetString270() As String
            Return "GetString270"
        End Function
        Public Shared Function GetString271() As String
            Return "GetString271"
        End Function
        Public Shared Function GetString272() As String
            Return "GetString272"
        End Function
        Public Shared Function GetString273() As String
            Return "GetString273"
        End Function
        Public Shared Function GetString274() As String
            Return "GetString274"
        End Function
        Public Shared Function GetString275() As String
            Return "GetString275"
        End Function
        Public Shared Function GetString276() As String
            Return "GetString276"
        End Function
        Public Shared Function GetString277() As String
            Return "GetString277"
        End Function
        Public Shared Function GetString278() As String
            Return "GetString278"
        End Function
        Public Shared Function GetString279() As String
            Return "GetString279"
        End Function
        Public Shared Function GetString280() As String
            Return "GetString280"
        End Function
        Public Shared Function GetString281() As String
            Return "GetString281"
        End Function
        Public Shared Function GetString282() As String
            Return "GetString282"
        End Function
        Public Shared Function GetString283() As String
            Return "GetString283"
        End Function
        Public Shared Function GetString284() As String
            Return "GetString284"
        End Function
        Public Shared Function GetString285() As String
            Return "GetString285"
        End Function
        Public Shared Function GetString286() As String
            Return "GetString286"
        End Function
        Public Shared Function GetString287() As String
            Return "GetString287"
        End Function
        Public Shared Function GetString288() As String
            Return "GetString288"
        End Function
        Public Shared Function GetString289() As String
            Return "GetString289"
        End Function
        Public Shared Function GetString290() As String
            Return "GetString290"
        End Function
        Public Shared Function GetString291() As String
            Return "GetString291"
        End Function
        Public Shared Function GetString292() As String
            Return "GetString292"
        End Function
        Public Shared Function GetString293() As String
            Return "GetString293"
        End Function
        Public Shared Function GetString294() As String
            Return "GetString294"
        End Function
        Public Shared Function GetString295() As String
            Return "GetString295"
        End Function
        Public Shared Function GetString296() As String
            Return "GetString296"
        End Function
        Public Shared Function GetString297() As String
            Return "GetString297"
        End Function
        Public Shared Function GetString298() As String
            Return "GetString298"
        End Function
        Public Shared Function GetString299() As String
            Return "GetString299"
        End Function
        Public Shared Function GetString300() As String
            Return "GetString300"
        End Function
        Public Shared Function GetString301() As String
            Return "GetString301"
        End Function
        Public Shared Function GetString302() As String
            Return "GetString302"
        End Function
        Public Shared Function GetString303() As String
            Return "GetString303"
        End Function
        Public Shared Function GetString304() As String
            Return "GetString304"
        End Function
        Public Shared Function GetString305() As String
            Return "GetString305"
        End Function
        Public Shared Function GetString306() As String
            Return "GetString306"
        End Function
        Public Shared Function GetString307() As String
            Return "GetString307"
        End Function
        Public Shared Function GetString308() As String
            Return "GetString308"
        End Function
        Public Shared Function GetString309() As String
            Return "GetString309"
        End Function
        Public Shared Function GetString310() As String
            Return "GetString310"
        End Function
        Public Shared Function GetString311() As String
            Return "GetString311"
        End Function
        Public Shared Function GetString312() As String
            Return "GetString312"
        End Function
        Public Shared Function GetString313() As String
            Return "GetString313"
        End Function
        Public Shared Function GetString314() As String
            Return "GetString314"
        End Function
        Public Shared Function GetString315() As String
            Return "GetString315"
        End Function
        Public Shared Function GetString316() As String
            Return "GetString316"
        End Function
        Public Shared Function GetString317() As String
            Return "GetString317"
        End Function
        Public Shared Function GetString318() As String
            Return "GetString318"
        End Function
        Public Shared Function GetString319() As String
            Return "GetString319"
        End Function
        Public Shared Function GetString320() As String
            Return "GetString320"
        End Function
        Public Shared Function GetString321() As String
            Return "GetString321"
        End Function
        Public Shared Function GetString322() As String
            Return "GetString322"
        End Function
        Public Shared Function GetString323() As String
            Return "GetString323"
        End Function
        Public Shared Function GetString324() As String
            Return "GetString324"
        End Function
        Public Shared Function GetString325() As String
            Return "GetString325"
        End Function
        Public Shared Function GetString326() As String
            Return "GetString326"
        End Function
        Public Shared Function GetString327() As String
            Return "GetString327"
        End Function
        Public Shared Function GetString328() As String
            Return "GetString328"
        End Function
        Public Shared Function GetString329() As String
            Return "GetString329"
        End Function
        Public Shared Function GetString330() As String
            Return "GetString330"
        End Function
        Public Shared Function GetString331() As String
            Return "GetString331"
        End Function
        Public Shared Function GetString332() As String
            Return "GetString332"
        End Function
        Public Shared Function GetString333() As String
            Return "GetString333"
        End Function
        Public Shared Function GetString334() As String
            Return "GetString334"
        End Function
        Public Shared Function GetString335() As String
            Return "GetString335"
        End Function
        Public Shared Function GetString336() As String
            Return "GetString336"
        End Function
        Public Shared Function GetString337() As String
            Return "GetString337"
        End Function
        Public Shared Function GetString338() As String
            Return "GetString338"
        End Function
        Public Shared Function GetString339() As String
            Return "GetString339"
        End Function
        Public Shared Function GetString340() As String
            Return "GetString340"
        End Function
        Public Shared Function GetString341() As String
            Return "GetString341"
        End Function
        Public Shared Function GetString342() As String
            Return "GetString342"
        End Function
        Public Shared Function GetString343() As String
            Return "GetString343"
        End Function
        Public Shared Function GetString344() As String
            Return "GetString344"
        End Function
        Public Shared Function GetString345() As String
            Return "GetString345"
        End Function
        Public Shared Function GetString346() As String
            Return "GetString346"
        End Function
        Public Shared Function GetString347() As String
            Return "GetString347"
        End Function
        Public Shared Function GetString348() As String
            Return "GetString348"
        End Function
        Public Shared Function GetString349() As String
            Return "GetString349"
        End Function
        Public Shared Function GetString350() As String
            Return "GetString350"
        End Function
        Public Shared Function GetString351() As String
            Return "GetString351"
        End Function
        Public Shared Function GetString352() As String
            Return "GetString352"
        End Function
        Public Shared Function GetString353() As String
            Return "GetString353"
        End Function
        Public Shared Function GetString354() As String
            Return "GetString354"
        End Function
        Public Shared Function GetString355() As String
            Return "GetString355"
        End Function
        Public Shared Function GetString356() As String
            Return "GetString356"
        End Function
        Public Shared Function GetString357() As String
            Return "GetString357"
        End Function
        Public Shared Function GetString358() As String
            Return "GetString358"
        End Function
        Public Shared Function GetString359() As String
            Return "GetString359"
        End Function
        Public Shared Function GetString360() As String
            Return "GetString360"
        End Function
        Public Shared Function GetString361() As String
            Return "GetString361"
        End Function
        Public Shared Function GetString362() As String
            Return "GetString362"
        End Function
        Public Shared Function GetString363() As String
            Return "GetString363"
        End Function
        Public Shared Function GetString364() As String
            Return "GetString364"
        End Function
        Public Shared Function GetString365() As String
            Return "GetString365"
        End Function
        Public Shared Function GetString366() As String
            Return "GetString366"
        End Function
        Public Shared Function GetString367() As String
            Return "GetString367"
        End Function
        Public Shared Function GetString368() As String
            Return "GetString368"
        End Function
        Public Shared Function GetString369() As String
            Return "GetString369"
        End Function
        Public Shared Function GetString370() As String
            Return "GetString370"
        End Function
        Public Shared Function GetString371() As String
            Return "GetString371"
        End Function
        Public Shared Function GetString372() As String
            Return "GetString372"
        End Function
        Public Shared Function GetString373() As String
            Return "GetString373"
        End Function
        Public Shared Function GetString374() As String
            Return "GetString374"
        End Function
        Public Shared Function GetString375() As String
            Return "GetString375"
        End Function
        Public Shared Function GetString376() As String
            Return "GetString376"
        End Function
        Public Shared Function GetString377() As String
            Return "GetString377"
        End Function
        Public Shared Function GetString378() As String
            Return "GetString378"
        End Function
        Public Shared Function GetString379() As String
            Return "GetString379"
        End Function
        Public Shared Function GetString380() As String
            Return "GetString380"
        End Function
        Public Shared Function GetString381() As String
            Return "GetString381"
        End Function
        Public Shared Function GetString382() As String
            Return "GetString382"
        End Function
        Public Shared Function GetString383() As String
            Return "GetString383"
        End Function
        Public Shared Function GetString384() As String
            Return "GetString384"
        End Function
        Public Shared Function GetString385() As String
            Return "GetString385"
        End Function
        Public Shared Function GetString386() As String
            Return "GetString386"
        End Function
        Public Shared Function GetString387() As String
            Return "GetString387"
        End Function
        Public Shared Function GetString388() As String
            Return "GetString388"
        End Function
        Public Shared Function GetString389() As String
            Return "GetString389"
        End Function
        Public Shared Function GetString390() As String
            Return "GetString390"
        End Function
        Public Shared Function GetString391() As String
            Return "GetString391"
        End Function
        Public Shared Function GetString392() As String
            Return "GetString392"
        End Function
        Public Shared Function GetString393() As String
            Return "GetString393"
        End Function
        Public Shared Function GetString394() As String
            Return "GetString394"
        End Function
        Public Shared Function GetString395() As String
            Return "GetString395"
        End Function
        Public Shared Function GetString396() As String
            Return "GetString396"
        End Function
        Public Shared Function GetString397() As String
            Return "GetString397"
        End Function
        Public Shared Function GetString398() As String
            Return "GetString398"
        End Function
        Public Shared Function GetString399() As String
            Return "GetString399"
        End Function
        Public Shared Function GetString400() As String
            Return "GetString400"
        End Function
        Public Shared Function GetString401() As String
            Return "GetString401"
        End Function
        Public Shared Function GetString402() As String
            Return "GetString402"
        End Function
        Public Shared Function GetString403() As String
            Return "GetString403"
        End Function
        Public Shared Function GetString404() As String
            Return "GetString404"
        End Function
        Public Shared Function GetString405() As String
            Return "GetString405"
        End Function
        Public Shared Function GetString406() As String
            Return "GetString406"
        End Function
        Public Shared Function GetString407() As String
            Return "GetString407"
        End Function
        Public Shared Function GetString408() As String
            Return "GetString408"
        End Function
        Public Shared Function GetString409() As String
            Return "GetString409"
        End Function
        Public Shared Function GetString410() As String
            Return "GetString410"
        End Function
        Public Shared Function GetString411() As String
            Return "GetString411"
        End Function
        Public Shared Function GetString412() As String
            Return "GetString412"
        End Function
        Public Shared Function GetString419() As String
            Return "GetString419"
        End Function
        Public Shared Function GetString422() As String
            Return "GetString422"
        End Function
        Public Shared Function GetString434() As String
            Return "GetString434"
        End Function
        Public Shared Function GetString445() As String
            Return "GetString445"
        End Function
        Public Shared Function GetString449() As String
            Return "GetString449"
        End Function
        Public Shared Function GetString458() As String
            Return "GetString458"
        End Function
        Public Shared Function GetString462() As String
            Return "GetString462"
        End Function
        Public Shared Function GetString463() As String
            Return "GetString463"
        End Function
        Public Shared Function GetString464() As String
            Return "GetString464"
        End Function
        Public Shared Function GetString465() As String
            Return "GetString465"
        End Function
        Public Shared Function GetString466() As String
            Return "GetString466"
        End Function
        Public Shared Function GetString467() As String
            Return "GetString467"
        End Function
        Public Shared Function GetString468() As String
            Return "GetString468"
        End Function
        Public Shared Function GetString469() As String
            Return "GetString469"
        End Function
        Public Shared Function GetString470() As String
            Return "GetString470"
        End Function
        Public Shared Function GetString471() As String
            Return "GetString471"
        End Function
        Public Shared Function GetString472() As String
            Return "GetString472"
        End Function
        Public Shared Function GetString473() As String
            Return "GetString473"
        End Function
        Public Shared Function GetString474() As String
            Return "GetString474"
        End Function
        Public Shared Function GetString475() As String
            Return "GetString475"
        End Function
        Public Shared Function GetString476() As String
            Return "GetString476"
        End Function
        Public Shared Function GetString477() As String
            Return "GetString477"
        End Function
        Public Shared Function GetString478() As String
            Return "GetString478"
        End Function
        Public Shared Function GetString479() As String
            Return "GetString479"
        End Function
        Public Shared Function GetString480() As String
            Return "GetString480"
        End Function
        Public Shared Function GetString481() As String
            Return "GetString481"
        End Function
        Public Shared Function GetString482() As String
            Return "GetString482"
        End Function
        Public Shared Function GetString483() As String
            Return "GetString483"
        End Function
        Public Shared Function GetString485() As String
            Return "GetString485"
        End Function
        Public Shared Function GetString486() As String
            Return "GetString486"
        End Function
        Public Shared Function GetString487() As String
            Return "GetString487"
        End Function
        Public Shared Function GetString488() As String
            Return "GetString488"
        End Function
        Public Shared Function GetString489() As String
            Return "GetString489"
        End Function
        Public Shared Function GetString490() As String
            Return "GetString490"
        End Function
        Public Shared Function GetString491() As String
            Return "GetString491"
        End Function
        Public Shared Function GetString492() As String
            Return "GetString492"
        End Function
        Public Shared Function GetString493() As String
            Return "GetString493"
        End Function
        Public Shared Function GetString494() As String
            Return "GetString494"
        End Function
        Public Shared Function GetString495() As String
            Return "GetString495"
        End Function
        Public Shared Function GetString496() As String
            Return "GetString496"
        End Function
        Public Shared Function GetString497() As String
            Return "GetString497"
        End Function
        Public Shared Function GetString498() As String
            Return "GetString498"
        End Function
        Public Shared Function GetString499() As String
            Return "GetString499"
        End Function
        Public Shared Function GetString500() As String
            Return "GetString500"
        End Function
        Public Shared Function GetString501() As String
            Return "GetString501"
        End Function
        Public Shared Function GetString502() As String
            Return "GetString502"
        End Function
        Public Shared Function GetString503() As String
            Return "GetString503"
        End Function
        Public Shared Function GetString504() As String
            Return "GetString504"
        End Function
        Public Shared Function GetString505() As String
            Return "GetString505"
        End Function
        Public Shared Function GetString506() As String
            Return "GetString506"
        End Function
        Public Shared Function GetString508() As String
            Return "GetString508"
        End Function
        Public Shared Function GetString509() As String
            Return "GetString509"
        End Function
        Public Shared Function GetString510() As String
            Return "GetString510"
        End Function
        Public Shared Function GetString511() As String
            Return "GetString511"
        End Function
        Public Shared Function GetString512() As String
            Return "GetString512"
        End Function
        Public Shared Function GetString513() As String
            Return "GetString513"
        End Function
        Public Shared Function GetString514() As String
            Return "GetString514"
        End Function
        Public Shared Function GetString515() As String
            Return "GetString515"
        End Function
        Public Shared Function GetString516() As String
            Return "GetString516"
        End Function
        Public Shared Function GetString517() As String
            Return "GetString517"
        End Function
        Public Shared Function GetString518() As String
            Return "GetString518"
        End Function
        Public Shared Function GetString519() As String
            Return "GetString519"
        End Function
        Public Shared Function GetString520() As String
            Return "GetString520"
        End Function
        Public Shared Function GetString521() As String
            Return "GetString521"
        End Function
        Public Shared Function GetString522() As String
            Return "GetString522"
        End Function
        Public Shared Function GetString523() As String
            Return "GetString523"
        End Function
        Public Shared Function GetString524() As String
            Return "GetString524"
        End Function
        Public Shared Function GetString525() As String
            Return "GetString525"
        End Function
        Public Shared Function GetString526() As String
            Return "GetString526"
        End Function
        Public Shared Function GetString527() As String
            Return "GetString527"
        End Function
        Public Shared Function GetString528() As String
            Return "GetString528"
        End Function
        Public Shared Function GetString529() As String
            Return "GetString529"
        End Function
        Public Shared Function GetString530() As String
            Return "GetString530"
        End Function
        Public Shared Function GetString531() As String
            Return "GetString531"
        End Function
        Public Shared Function GetString532() As String
            Return "GetString532"
        End Function
        Public Shared Function GetString533() As String
            Return "GetString533"
        End Function
        Public Shared Function GetString534() As String
            Return "GetString534"
        End Function
        Public Shared Function GetString535() As String
            Return "GetString535"
        End Function
        Public Shared Function GetString536() As String
            Return "GetString536"
        End Function
        Public Shared Function GetString537() As String
            Return "GetString537"
        End Function
        Public Shared Function GetString538() As String
            Return "GetString538"
        End Function
        Public Shared Function GetString539() As String
            Return "GetString539"
        End Function
        Public Shared Function GetString540() As String
            Return "GetString540"
        End Function
        Public Shared Function GetString541() As String
            Return "GetString541"
        End Function
        Public Shared Function GetString542() As String
            Return "GetString542"
        End Function
        Public Shared Function GetString543() As String
            Return "GetString543"
        End Function
        Public Shared Function GetString544() As String
            Return "GetString544"
        End Function
        Public Shared Function GetString545() As String
            Return "GetString545"
        End Function
        Public Shared Function GetString546() As String
            Return "GetString546"
        End Function
        Public Shared Function GetString547() As String
            Return "GetString547"
        End Function
        Public Shared Function GetString548() As String
            Return "GetString548"
        End Function
        Public Shared Function GetString549() As String
            Return "GetString549"
        End Function
        Public Shared Function GetString550() As String
            Return "GetString550"
        End Function
        Public Shared Function GetString551() As String
            Return "GetString551"
        End Function
        Public Shared Function GetString552() As String
            Return "GetString552"
        End Function
        Public Shared Function GetString553() As String
            Return "GetString553"
        End Function
        Public Shared Function GetString554() As String
            Return "GetString554"
        End Function
        Public Shared Function GetString555() As String
            Return "GetString555"
        End Function
        Public Shared Function GetString556() As String
            Return "GetString556"
        End Function
        Public Shared Function GetString557() As String
            Return "GetString557"
        End Function
        Public Shared Function GetString558() As String
            Return "GetString558"
        End Function
        Public Shared Function GetString559() As String
            Return "GetString559"
        End Function
        Public Shared Function GetString560() As String
            Return "GetString560"
        End Function
        Public Shared Function GetString561() As String
            Return "GetString561"
        End Function
        Public Shared Function GetString562() As String
            Return "GetString562"
        End Function
        Public Shared Function GetString563() As String
            Return "GetString563"
        End Function
        Public Shared Function GetString564() As String
            Return "GetString564"
        End Function
        Public Shared Function GetString565() As String
            Return "GetString565"
        End Function
        Public Shared Function GetString566() As String
            Return "GetString566"
        End Function
        Public Shared Function GetString567() As String
            Return "GetString567"
        End Function
        Public Shared Function GetString568() As String
            Return "GetString568"
        End Function
        Public Shared Function GetString569() As String
            Return "GetString569"
        End Function
        Public Shared Function GetString570() As String
            Return "GetString570"
        End Function
        Public Shared Function GetString571() As String
            Return "GetString571"
        End Function
        Public Shared Function GetString572() As String
            Return "GetString572"
        End Function
        Public Shared Function GetString573() As String
            Return "GetString573"
        End Function
        Public Shared Function GetString574() As String
            Return "GetString574"
        End Function
        Public Shared Function GetString575() As String
            Return "GetString575"
        End Function
        Public Shared Function GetString576() As String
            Return "GetString576"
        End Function
        Public Shared Function GetString577() As String
            Return "GetString577"
        End Function
        Public Shared Function GetString578() As String
            Return "GetString578"
        End Function
        Public Shared Function GetString579() As String
            Return "GetString579"
        End Function
        Public Shared Function GetString580() As String
            Return "GetString580"
        End Function
        Public Shared Function GetString581() As String
            Return "GetString581"
        End Function
        Public Shared Function GetString582() As String
            Return "GetString582"
        End Function
        Public Shared Function GetString583() As String
            Return "GetString583"
        End Function
        Public Shared Function GetString584() As String
            Return "GetString584"
        End Function
        Public Shared Function GetString585() As String
            Return "GetString585"
        End Function
        Public Shared Function GetString586() As String
            Return "GetString586"
        End Function
        Public Shared Function GetString587() As String
            Return "GetString587"
        End Function
        Public Shared Function GetString588() As String
            Return "GetString588"
        End Function
        Public Shared Function GetString589() As String
            Return "GetString589"
        End Function
        Public Shared Function GetString590() As String
            Return "GetString590"
        End Function
        Public Shared Function GetString591() As String
            Return "GetString591"
        End Function
        Public Shared Function GetString592() As String
            Return "GetString592"
        End Function
        Public Shared Function GetString593() As String
            Return "GetString593"
        End Function
        Public Shared Function GetString594() As String
            Return "GetString594"
        End Function
        Public Shared Function GetString595() As String
            Return "GetString595"
        End Function
        Public Shared Function GetString596() As String
            Return "GetString596"
        End Function
        Public Shared Function GetString597() As String
            Return "GetString597"
        End Function
        Public Shared Function GetString598() As String
            Return "GetString598"
        End Function
        Public Shared Function GetString599() As String
            Return "GetString599"
        End Function
        Public Shared Function GetString600() As String
            Return "GetString600"
        End Function
        Public Shared Function GetString601() As String
            Return "GetString601"
        End Function
        Public Shared Function GetString602() As String
            Return "GetString602"
        End Function
        Public Shared Function GetString603() As String
            Return "GetString603"
        End Function
        Public Shared Function GetString604() As String
            Return "GetString604"
        End Function
        Public Shared Function GetString605() As String
            Return "GetString605"
        End Function
        Public Shared Function GetString606() As String
            Return "GetString606"
        End Function
        Public Shared Function GetString607() As String
            Return "GetString607"
        End Function
        Public Shared Function GetString608() As String
            Return "GetString608"
        End Function
        Public Shared Function GetString609() As String
            Return "GetString609"
        End Function
        Public Shared Function GetString610() As String
            Return "GetString610"
        End Function
        Public Shared Function GetString611() As String
            Return "GetString611"
        End Function
        Public Shared Function GetString612() As String
            Return "GetString612"
        End Function
        Public Shared Function GetString613() As String
            Return "GetString613"
        End Function
        Public Shared Function GetString614() As String
            Return "GetString614"
        End Function
        Public Shared Function GetString615() As String
            Return "GetString615"
        End Function
        Public Shared Function GetString616() As String
            Return "GetString616"
        End Function
        Public Shared Function GetString617() As String
            Return "GetString617"
        End Function
        Public Shared Function GetString618() As String
            Return "GetString618"
        End Function
        Public Shared Function GetString619() As String
            Return "GetString619"
        End Function
        Public Shared Function GetString620() As String
            Return "GetString620"
        End Function
        Public Shared Function GetString621() As String
            Return "GetString621"
        End Function
        Public Shared Function GetString622() As String
            Return "GetString622"
        End Function
        Public Shared Function GetString623() As String
            Return "GetString623"
        End Function
        Public Shared Function GetString624() As String
            Return "GetString624"
        End Function
        Public Shared Function GetString625() As String
            Return "GetString625"
        End Function
        Public Shared Function GetString626() As String
            Return "GetString626"
        End Function
        Public Shared Function GetString627() As String
            Return "GetString627"
        End Function
        Public Shared Function GetString628() As String
            Return "GetString628"
        End Function
        Public Shared Function GetString629() As String
            Return "GetString629"
        End Function
        Public Shared Function GetString630() As String
            Return "GetString630"
        End Function
        Public Shared Function GetString631() As String
            Return "GetString631"
        End Function
        Public Shared Function GetString632() As String
            Return "GetString632"
        End Function
        Public Shared Function GetString633() As String
            Return "GetString633"
        End Function
        Public Shared Function GetString634() As String
            Return "GetString634"
        End Function
        Public Shared Function GetString635() As String
            Return "GetString635"
        End Function
        Public Shared Function GetString636() As String
            Return "GetString636"
        End Function
        Public Shared Function GetString637() As String
            Return "GetString637"
        End Function
        Public Shared Function GetString638() As String
            Return "GetString638"
        End Function
        Public Shared Function GetString639() As String
            Return "GetString639"
        End Function
        Public Shared Function GetString640() As String
            Return "GetString640"
        End Function
        Public Shared Function GetString641() As String
            Return "GetString641"
        End Function
        Public Shared Function GetString642() As String
            Return "GetString642"
        End Function
        Public Shared Function GetString643() As String
            Return "GetString643"
        End Function
        Public Shared Function GetString644() As String
            Return "GetString644"
        End Function
        Public Shared Function GetString645() As String
            Return "GetString645"
        End Function
        Public Shared Function GetString646() As String
            Return "GetString646"
        End Function
        Public Shared Function GetString647() As String
            Return "GetString647"
        End Function
        Public Shared Function GetString648() As String
            Return "GetString648"
        End Function
        Public Shared Function GetString649() As String
            Return "GetString649"
        End Function
        Public Shared Function GetString650() As String
            Return "GetString650"
        End Function
        Public Shared Function GetString651() As String
            Return "GetString651"
        End Function
        Public Shared Function GetString652() As String
            Return "GetString652"
        End Function
        Public Shared Function GetString653() As String
            Return "GetString653"
        End Function
        Public Shared Function GetString654() As String
            Return "GetString654"
        End Function
        Public Shared Function GetString655() As String
            Return "GetString655"
        End Function
        Public Shared Function GetString656() As String
            Return "GetString656"
        End Function
        Public Shared Function GetString657() As String
            Return "GetString657"
        End Function
        Public Shared Function GetString658() As String
            Return "GetString658"
        End Function
        Public Shared Function GetString659() As String
            Return "GetString659"
        End Function
        Public Shared Function GetString660() As String
            Return "GetString660"
        End Function
        Public Shared Function GetString661() As String
            Return "GetString661"
        End Function
        Public Shared Function GetString662() As String
            Return "GetString662"
        End Function
        Public Shared Function GetString663() As String
            Return "GetString663"
        End Function
        Public Shared Function GetString664() As String
            Return "GetString664"
        End Function
        Public Shared Function GetString665() As String
            Return "GetString665"
        End Function
        Public Shared Function GetString666() As String
            Return "GetString666"
        End Function
        Public Shared Function GetString667() As String
            Return "GetString667"
        End Function
        Public Shared Function GetString668() As String
            Return "GetString668"
        End Function
        Public Shared Function GetString669() As String
            Return "GetString669"
        End Function
        Public Shared Function GetString670() As String
            Return "GetString670"
        End Function
        Public Shared Function GetString671() As String
            Return "GetString671"
        End Function
        Public Shared Function GetString672() As String
            Return "GetString672"
        End Function
        Public Shared Function GetString673() As String
            Return "GetString673"
        End Function
        Public Shared Function GetString674() As String
            Return "GetString674"
        End Function
        Public Shared Function GetString675() As String
            Return "GetString675"
        End Function
        Public Shared Function GetString676() As String
            Return "GetString676"
        End Function
        Public Shared Function GetString677() As String
            Return "GetString677"
        End Function
        Public Shared Function GetString678() As String
            Return "GetString678"
        End Function
        Public Shared Function GetString679() As String
            Return "GetString679"
        End Function
        Public Shared Function GetString680() As String
            Return "GetString680"
        End Function
        Public Shared Function GetString681() As String
            Return "GetString681"
        End Function
        Public Shared Function GetString682() As String
            Return "GetString682"
        End Function
        Public Shared Function GetString683() As String
            Return "GetString683"
        End Function
        Public Shared Function GetString684() As String
            Return "GetString684"
        End Function
        Public Shared Function GetString685() As String
            Return "GetString685"
        End Function
        Public Shared Function GetString686() As String
            Return "GetString686"
        End Function
        Public Shared Function GetString687() As String
            Return "GetString687"
        End Function
        Public Shared Function GetString688() As String
            Return "GetString688"
        End Function
        Public Shared Function GetString689() As String
            Return "GetString689"
        End Function
        Public Shared Function GetString690() As String
            Return "GetString690"
        End Function
        Public Shared Function GetString691() As String
            Return "GetString691"
        End Function
        Public Shared Function GetString692() As String
            Return "GetString692"
        End Function
        Public Shared Function GetString693() As String
            Return "GetString693"
        End Function
        Public Shared Function GetString694() As String
            Return "GetString694"
        End Function
        Public Shared Function GetString695() As String
            Return "GetString695"
        End Function
        Public Shared Function GetString696() As String
            Return "GetString696"
        End Function
        Public Shared Function GetString697() As String
            Return "GetString697"
        End Function
        Public Shared Function GetString698() As String
            Return "GetString698"
        End Function
        Public Shared Function GetString699() As String
            Return "GetString699"
        End Function
        Public Shared Function GetString700() As String
            Return "GetString700"
        End Function
        Public Shared Function GetString701() As String
            Return "GetString701"
        End Function
        Public Shared Function GetString702() As String
            Return "GetString702"
        End Function
        Public Shared Function GetString703() As String
            Return "GetString703"
        End Function
        Public Shared Function GetString704() As String
            Return "GetString704"
        End Function
        Public Shared Function GetString705() As String
            Return "GetString705"
        End Function
        Public Shared Function GetString706() As String
            Return "GetString706"
        End Function
        Public Shared Function GetString707() As String
            Return "GetString707"
        End Function
        Public Shared Function GetString708() As String
            Return "GetString708"
        End Function
        Public Shared Function GetString709() As String
            Return "GetString709"
        End Function
        Public Shared Function GetString710() As String
            Return "GetString710"
        End Function
        Public Shared Function GetString711() As String
            Return "GetString711"
        End Function
        Public Shared Function GetString712() As String
            Return "GetString712"
        End Function
        Public Shared Function GetString713() As String
            Return "GetString713"
        End Function
        Public Shared Function GetString714() As String
            Return "GetString714"
        End Function
        Public Shared Function GetString715() As String
            Return "GetString715"
        End Function
        Public Shared Function GetString716() As String
            Return "GetString716"
        End Function
        Public Shared Function GetString717() As String
            Return "GetString717"
        End Function
        Public Shared Function GetString718() As String
            Return "GetString718"
        End Function
        Public Shared Function GetString719() As String
            Return "GetString719"
        End Function
        Public Shared Function GetString720() As String
            Return "GetString720"
        End Function
        Public Shared Function GetString721() As String
            Return "GetString721"
        End Function
        Public Shared Function GetString722() As String
            Return "GetString722"
        End Function
        Public Shared Function GetString723() As String
            Return "GetString723"
        End Function
        Public Shared Function GetString724() As String
            Return "GetString724"
        End Function
        Public Shared Function GetString725() As String
            Return "GetString725"
        End Function
        Public Shared Function GetString726() As String
            Return "GetString726"
        End Function
        Public Shared Function GetString727() As String
            Return "GetString727"
        End Function
        Public Shared Function GetString728() As String
            Return "GetString728"
        End Function
        Public Shared Function GetString729() As String
            Return "GetString729"
        End Function
        Public Shared Function GetString730() As String
            Return "GetString730"
        End Function
        Public Shared Function GetString731() As String
            Return "GetString731"
        End Function
        Public Shared Function GetString732() As String
            Return "GetString732"
        End Function
        Public Shared Function GetString733() As String
            Return "GetString733"
        End Function
        Public Shared Function GetString734() As String
            Return "GetString734"
        End Function
        Public Shared Function GetString735() As String
            Return "GetString735"
        End Function
        Public Shared Function GetString736() As String
            Return "GetString736"
        End Function
        Public Shared Function GetString737() As String
            Return "GetString737"
        End Function
        Public Shared Function GetString738() As String
            Return "GetString738"
        End Function
        Public Shared Function GetString739() As String
            Return "GetString739"
        End Function
        Public Shared Function GetString740() As String
            Return "GetString740"
        End Function
        Public Shared Function GetString741() As String
            Return "GetString741"
        End Function
        Public Shared Function GetString1108() As String
            Return "GetString1108"
        End Function
        Public Shared Function GetString1123() As String
            Return "GetString1123"
        End Function
        Public Shared Function GetString1124() As String
            Return "GetString1124"
        End Function
        Public Shared Function GetString1125() As String
            Return "GetString1125"
        End Function
        Public Shared Function GetString1126() As String
            Return "GetString1126"
        End Function
        Public Shared Function GetString1127() As String
            Return "GetString1127"
        End Function
        Public Shared Function GetString1128() As String
            Return "GetString1128"
        End Function
        Public Shared Function GetString1129() As String
            Return "GetString1129"
        End Function
        Public Shared Function GetString1130() As String
            Return "GetString1130"
        End Function
        Public Shared Function GetString1131() As String
            Return "GetString1131"
        End Function
        Public Shared Function GetString1132() As String
            Return "GetString1132"
        End Function
        Public Shared Function GetString1133() As String
            Return "GetString1133"
        End Function
        Public Shared Function GetString1134() As String
            Return "GetString1134"
        End Function
        Public Shared Function GetString1135() As String
            Return "GetString1135"
        End Function
        Public Shared Function GetString1136() As String
            Return "GetString1136"
        End Function
        Public Shared Function GetString1137() As String
            Return "GetString1137"
        End Function
        Public Shared Function GetString1138() As String
            Return "GetString1138"
        End Function
        Public Shared Function GetString1139() As String
            Return "GetString1139"
        End Function
        Public Shared Function GetString1140() As String
            Return "GetString1140"
        End Function
        Public Shared Function GetString1141() As String
            Return "GetString1141"
        End Function
        Public Shared Function GetString1142() As String
            Return "GetString1142"
        End Function
        Public Shared Function GetString1143() As String
            Return "GetString1143"
        End Function
        Public Shared Function GetString1144() As String
            Return "GetString1144"
        End Function
        Public Shared Function GetString1145() As String
            Return "GetString1145"
        End Function
        Public Shared Function GetString1146() As String
            Return "GetString1146"
        End Function
        Public Shared Function GetString1147() As String
            Return "GetString1147"
        End Function
        Public Shared Function GetString1148() As String
            Return "GetString1148"
        End Function
        Public Shared Function GetString1149() As String
            Return "GetString1149"
        End Function
        Public Shared Function GetString1150() As String
            Return "GetString1150"
        End Function
        Public Shared Function GetString1151() As String
            Return "GetString1151"
        End Function
        Public Shared Function GetString1152() As String
            Return "GetString1152"
        End Function
        Public Shared Function GetString1153() As String
            Return "GetString1153"
        End Function
        Public Shared Function GetString1154() As String
            Return "GetString1154"
        End Function
        Public Shared Function GetString1155() As String
            Return "GetString1155"
        End Function
        Public Shared Function GetString1156() As String
            Return "GetString1156"
        End Function
        Public Shared Function GetString1157() As String
            Return "GetString1157"
        End Function
        Public Shared Function GetString1158() As String
            Return "GetString1158"
        End Function
        Public Shared Function GetString1159() As String
            Return "GetString1159"
        End Function
        Public Shared Function GetString1160() As String
            Return "GetString1160"
        End Function
        Public Shared Function GetString1161() As String
            Return "GetString1161"
        End Function
        Public Shared Function GetString1162() As String
            Return "GetString1162"
        End Function
        Public Shared Function GetString1163() As String
            Return "GetString1163"
        End Function
        Public Shared Function GetString1164() As String
            Return "GetString1164"
        End Function
        Public Shared Function GetString1165() As String
            Return "GetString1165"
        End Function
        Public Shared Function GetString1166() As String
            Return "GetString1166"
        End Function
        Public Shared Function GetString1167() As String
            Return "GetString1167"
        End Function
        Public Shared Function GetString1168() As String
            Return "GetString1168"
        End Function
        Public Shared Function GetString1169() As String
            Return "GetString1169"
        End Function
        Public Shared Function GetString1170() As String
            Return "GetString1170"
        End Function
        Public Shared Function GetString1171() As String
            Return "GetString1171"
        End Function
        Public Shared Function GetString1172() As String
            Return "GetString1172"
        End Function
        Public Shared Function GetString1173() As String
            Return "GetString1173"
        End Function
        Public Shared Function GetString1174() As String
            Return "GetString1174"
        End Function
        Public Shared Function GetString1175() As String
            Return "GetString1175"
        End Function
        Public Shared Function GetString1176() As String
            Return "GetString1176"
        End Function
        Public Shared Function GetString1177() As String
            Return "GetString1177"
        End Function
        Public Shared Function GetString1178() As String
            Return "GetString1178"
        End Function
        Public Shared Function GetString1179() As String
            Return "GetString1179"
        End Function
        Public Shared Function GetString1180() As String
            Return "GetString1180"
        End Function
        Public Shared Function GetString1181() As String
            Return "GetString1181"
        End Function
        Public Shared Function GetString1182() As String
            Return "GetString1182"
        End Function
        Public Shared Function GetString1183() As String
            Return "GetString1183"
        End Function
        Public Shared Function GetString1184() As String
            Return "GetString1184"
        End Function
        Public Shared Function GetString1185() As String
            Return "GetString1185"
        End Function
        Public Shared Function GetString1186() As String
            Return "GetString1186"
        End Function
        Public Shared Function GetString1187() As String
            Return "GetString1187"
        End Function
        Public Shared Function GetString1188() As String
            Return "GetString1188"
        End Function
        Public Shared Function GetString1189() As String
            Return "GetString1189"
        End Function
        Public Shared Function GetString1190() As String
            Return "GetString1190"
        End Function
        Public Shared Function GetString1191() As String
            Return "GetString1191"
        End Function
        Public Shared Function GetString1192() As String
            Return "GetString1192"
        End Function
        Public Shared Function GetString1193() As String
            Return "GetString1193"
        End Function
        Public Shared Function GetString1194() As String
            Return "GetString1194"
        End Function
        Public Shared Function GetString1195() As String
            Return "GetString1195"
        End Function
        Public Shared Function GetString1196() As String
            Return "GetString1196"
        End Function
        Public Shared Function GetString1197() As String
            Return "GetString1197"
        End Function
        Public Shared Function GetString1198() As String
            Return "GetString1198"
        End Function
        Public Shared Function GetString1199() As String
            Return "GetString1199"
        End Function
        Public Shared Function GetString1200() As String
            Return "GetString1200"
        End Function
        Public Shared Function GetString1201() As String
            Return "GetString1201"
        End Function
        Public Shared Function GetString1202() As String
            Return "GetString1202"
        End Function
        Public Shared Function GetString1203() As String
            Return "GetString1203"
        End Function
        Public Shared Function GetString1204() As String
            Return "GetString1204"
        End Function
        Public Shared Function GetString1205() As String
            Return "GetString1205"
        End Function
        Public Shared Function GetString1206() As String
            Return "GetString1206"
        End Function
        Public Shared Function GetString1207() As String
            Return "GetString1207"
        End Function
        Public Shared Function GetString1208() As String
            Return "GetString1208"
        End Function
        Public Shared Function GetString1209() As String
            Return "GetString1209"
        End Function
        Public Shared Function GetString1210() As String
            Return "GetString1210"
        End Function
        Public Shared Function GetString1211() As String
            Return "GetString1211"
        End Function
        Public Shared Function GetString1212() As String
            Return "GetString1212"
        End Function
        Public Shared Function GetString1213() As String
            Return "GetString1213"
        End Function
        Public Shared Function GetString1214() As String
            Return "GetString1214"
        End Function
        Public Shared Function GetString1215() As String
            Return "GetString1215"
        End Function
        Public Shared Function GetString1216() As String
            Return "GetString1216"
        End Function
        Public Shared Function GetString1217() As String
            Return "GetString1217"
        End Function
        Public Shared Function GetString1218() As String
            Return "GetString1218"
        End Function
        Public Shared Function GetString1219() As String
            Return "GetString1219"
        End Function
        Public Shared Function GetString1220() As String
            Return "GetString1220"
        End Function
        Public Shared Function GetString1221() As String
            Return "GetString1221"
        End Function
        Public Shared Function GetString1222() As String
            Return "GetString1222"
        End Function
        Public Shared Function GetString1223() As String
            Return "GetString1223"
        End Function
        Public Shared Function GetString1224() As String
            Return "GetString1224"
        End Function
        Public Shared Function GetString1225() As String
            Return "GetString1225"
        End Function
        Public Shared Function GetString1226() As String
            Return "GetString1226"
        End Function
        Public Shared Function GetString1227() As String
            Return "GetString1227"
        End Function
        Public Shared Function GetString1228() As String
            Return "GetString1228"
        End Function
        Public Shared Function GetString1229() As String
            Return "GetString1229"
        End Function
        Public Shared Function GetString1230() As String
            Return "GetString1230"
        End Function
        Public Shared Function GetString1231() As String
            Return "GetString1231"
        End Function
        Public Shared Function GetString1232() As String
            Return "GetString1232"
        End Function
        Public Shared Function GetString1233() As String
            Return "GetString1233"
        End Function
        Public Shared Function GetString1234() As String
            Return "GetString1234"
        End Function
        Public Shared Function GetString1235() As String
            Return "GetString1235"
        End Function
        Public Shared Function GetString1236() As String
            Return "GetString1236"
        End Function
        Public Shared Function GetString1237() As String
            Return "GetString1237"
        End Function
        Public Shared Function GetString1238() As String
            Return "GetString1238"
        End Function
        Public Shared Function GetString1239() As String
            Return "GetString1239"
        End Function
        Public Shared Function GetString1240() As String
            Return "GetString1240"
        End Function
        Public Shared Function GetString1241() As String
            Return "GetString1241"
        End Function
        Public Shared Function GetString1242() As String
            Return "GetString1242"
        End Function
        Public Shared Function GetString1243() As String
            Return "GetString1243"
        End Function
        Public Shared Function GetString1244() As String
            Return "GetString1244"
        End Function
        Public Shared Function GetString1245() As String
            Return "GetString1245"
        End Function
        Public Shared Function GetString1246() As String
            Return "GetString1246"
        End Function
        Public Shared Function GetString1247() As String
            Return "GetString1247"
        End Function
        Public Shared Function GetString1248() As String
            Return "GetString1248"
        End Function
        Public Shared Function GetString1249() As String
            Return "GetString1249"
        End Function
        Public Shared Function GetString1250() As String
            Return "GetString1250"
        End Function
        Public Shared Function GetString1251() As String
            Return "GetString1251"
        End Function
        Public Shared Function GetString1252() As String
            Return "GetString1252"
        End Function
        Public Shared Function GetString1253() As String
            Return "GetString1253"
        End Function
        Public Shared Function GetString1254() As String
            Return "GetString1254"
        End Function
        Public Shared Function GetString1255() As String
            Return "GetString1255"
        End Function
        Public Shared Function GetString1256() As String
            Return "GetString1256"
        End Function
        Public Shared Function GetString1257() As String
            Return "GetString1257"
        End Function
        Public Shared Function GetString1258() As String
            Return "GetString1258"
        End Function
        Public Shared Function GetString1259() As String
            Return "GetString1259"
        End Function
        Public Shared Function GetString1260() As String
            Return "GetString1260"
        End Function
        Public Shared Function GetString1261() As String
            Return "GetString1261"
        End Function
        Public Shared Function GetString1262() As String
            Return "GetString1262"
        End Function
        Public Shared Function GetString1263() As String
            Return "GetString1263"
        End Function
        Public Shared Function GetString1264() As String
            Return "GetString1264"
        End Function
        Public Shared Function GetString1265() As String
            Return "GetString1265"
        End Function
        Public Shared Function GetString1266() As String
            Return "GetString1266"
        End Function
        Public Shared Function GetString1267() As String
            Return "GetString1267"
        End Function
        Public Shared Function GetString1268() As String
            Return "GetString1268"
        End Function
        Public Shared Function GetString1269() As String
            Return "GetString1269"
        End Function
        Public Shared Function GetString1270() As String
            Return "GetString1270"
        End Function
        Public Shared Function GetString1271() As String
            Return "GetString1271"
        End Function
        Public Shared Function GetString1272() As String
            Return "GetString1272"
        End Function
        Public Shared Function GetString1273() As String
            Return "GetString1273"
        End Function
        Public Shared Function GetString1274() As String
            Return "GetString1274"
        End Function
        Public Shared Function GetString1275() As String
            Return "GetString1275"
        End Function
        Public Shared Function GetString1276() As String
            Return "GetString1276"
        End Function
        Public Shared Function GetString1277() As String
            Return "GetString1277"
        End Function
        Public Shared Function GetString1278() As String
            Return "GetString1278"
        End Function
        Public Shared Function GetString1279() As String
            Return "GetString1279"
        End Function
        Public Shared Function GetString1280() As String
            Return "GetString1280"
        End Function
        Public Shared Function GetString1281() As String
            Return "GetString1281"
        End Function
        Public Shared Function GetString1282() As String
            Return "GetString1282"
        End Function
        Public Shared Function GetString1283() As String
            Return "GetString1283"
        End Function
        Public Shared Function GetString1284() As String
            Return "GetString1284"
        End Function
        Public Shared Function GetString1285() As String
            Return "GetString1285"
        End Function
        Public Shared Function GetString1286() As String
            Return "GetString1286"
        End Function
        Public Shared Function GetString1287() As String
            Return "GetString1287"
        End Function
        Public Shared Function GetString1288() As String
            Return "GetString1288"
        End Function
        Public Shared Function GetString1289() As String
            Return "GetString1289"
        End Function
        Public Shared Function GetString1290() As String
            Return "GetString1290"
        End Function
        Public Shared Function GetString1291() As String
            Return "GetString1291"
        End Function
        Public Shared Function GetString1292() As String
            Return "GetString1292"
        End Function
        Public Shared Function GetString1293() As String
            Return "GetString1293"
        End Function
        Public Shared Function GetString1294() As String
            Return "GetString1294"
        End Function
        Public Shared Function GetString1295() As String
            Return "GetString1295"
        End Function
        Public Shared Function GetString1296() As String
            Return "GetString1296"
        End Function
        Public Shared Function GetString1297() As String
            Return "GetString1297"
        End Function
        Public Shared Function GetString1298() As String
            Return "GetString1298"
        End Function
        Public Shared Function GetString1299() As String
            Return "GetString1299"
        End Function
        Public Shared Function GetString1300() As String
            Return "GetString1300"
        End Function
        Public Shared Function GetString1301() As String
            Return "GetString1301"
        End Function
        Public Shared Function GetString1302() As String
            Return "GetString1302"
        End Function
        Public Shared Function GetString1303() As String
            Return "GetString1303"
        End Function
        Public Shared Function GetString1304() As String
            Return "GetString1304"
        End Function
        Public Shared Function GetString1305() As String
            Return "GetString1305"
        End Function
        Public Shared Function GetString1306() As String
            Return "GetString1306"
        End Function
        Public Shared Function GetString1307() As String
            Return "GetString1307"
        End Function
        Public Shared Function GetString1308() As String
            Return "GetString1308"
        End Function
        Public Shared Function GetString1309() As String
            Return "GetString1309"
        End Function
        Public Shared Function GetString1310() As String
            Return "GetString1310"
        End Function
        Public Shared Function GetString1311() As String
            Return "GetString1311"
        End Function
        Public Shared Function GetString1312() As String
            Return "GetString1312"
        End Function
        Public Shared Function GetString1313() As String
            Return "GetString1313"
        End Function
        Public Shared Function GetString1314() As String
            Return "GetString1314"
        End Function
        Public Shared Function GetString1315() As String
            Return "GetString1315"
        End Function
        Public Shared Function GetString1316() As String
            Return "GetString1316"
        End Function
        Public Shared Function GetString1317() As String
            Return "GetString1317"
        End Function
        Public Shared Function GetString1318() As String
            Return "GetString1318"
        End Function
        Public Shared Function GetString1319() As String
            Return "GetString1319"
        End Function
        Public Shared Function GetString1320() As String
            Return "GetString1320"
        End Function
        Public Shared Function GetString1321() As String
            Return "GetString1321"
        End Function
        Public Shared Function GetString1322() As String
            Return "GetString1322"
        End Function
        Public Shared Function GetString1323() As String
            Return "GetString1323"
        End Function
        Public Shared Function GetString1324() As String
            Return "GetString1324"
        End Function
        Public Shared Function GetString1325() As String
            Return "GetString1325"
        End Function
        Public Shared Function GetString1326() As String
            Return "GetString1326"
        End Function
        Public Shared Function GetString1327() As String
            Return "GetString1327"
        End Function
        Public Shared Function GetString1328() As String
            Return "GetString1328"
        End Function
        Public Shared Function GetString1329() As String
            Return "GetString1329"
        End Function
        Public Shared Function GetString1330() As String
            Return "GetString1330"
        End Function
        Public Shared Function GetString1331() As String
            Return "GetString1331"
        End Function
        Public Shared Function GetString1332() As String
            Return "GetString1332"
        End Function
        Public Shared Function GetString1333() As String
            Return "GetString1333"
        End Function
        Public Shared Function GetString1334() As String
            Return "GetString1334"
        End Function
        Public Shared Function GetString1335() As String
            Return "GetString1335"
        End Function
        Public Shared Function GetString1336() As String
            Return "GetString1336"
        End Function
        Public Shared Function GetString1337() As String
            Return "GetString1337"
        End Function
        Public Shared Function GetString1338() As String
            Return "GetString1338"
        End Function
        Public Shared Function GetString1339() As String
            Return "GetString1339"
        End Function
        Public Shared Function GetString1340() As String
            Return "GetString1340"
        End Function
        Public Shared Function GetString1341() As String
            Return "GetString1341"
        End Function
        Public Shared Function GetString1342() As String
            Return "GetString1342"
        End Function
        Public Shared Function GetString1343() As String
            Return "GetString1343"
        End Function
        Public Shared Function GetString1344() As String
            Return "GetString1344"
        End Function
        Public Shared Function GetString1345() As String
            Return "GetString1345"
        End Function
        Public Shared Function GetString1346() As String
            Return "GetString1346"
        End Function
        Public Shared Function GetString1347() As String
            Return "GetString1347"
        End Function
        Public Shared Function GetString1348() As String
            Return "GetString1348"
        End Function
        Public Shared Function GetString1349() As String
            Return "GetString1349"
        End Function
        Public Shared Function GetString1350() As String
            Return "GetString1350"
        End Function
        Public Shared Function GetString1351() As String
            Return "GetString1351"
        End Function
        Public Shared Function GetString1352() As String
            Return "GetString1352"
        End Function
        Public Shared Function GetString1353() As String
            Return "GetString1353"
        End Function
        Public Shared Function GetString1354() As String
            Return "GetString1354"
        End Function
        Public Shared Function GetString1355() As String
            Return "GetString1355"
        End Function
        Public Shared Function GetString1356() As String
            Return "GetString1356"
        End Function
        Public Shared Function GetString1357() As String
            Return "GetString1357"
        End Function
        Public Shared Function GetString1358() As String
            Return "GetString1358"
        End Function
        Public Shared Function GetString1359() As String
            Return "GetString1359"
        End Function
        Public Shared Function GetString1360() As String
            Return "GetString1360"
        End Function
        Public Shared Function GetString1361() As String
            Return "GetString1361"
        End Function
        Public Shared Function GetString1362() As String
            Return "GetString1362"
        End Function
        Public Shared Function GetString1363() As String
            Return "GetString1363"
        End Function
        Public Shared Function GetString1364() As String
            Return "GetString1364"
        End Function
        Public Shared Function GetString1365() As String
            Return "GetString1365"
        End Function
        Public Shared Function GetString1366() As String
            Return "GetString1366"
        End Function
        Public Shared Function GetString1367() As String
            Return "GetString1367"
        End Function
        Public Shared Function GetString1368() As String
            Return "GetString1368"
        End Function
        Public Shared Function GetString1369() As String
            Return "GetString1369"
        End Function
        Public Shared Function GetString1370() As String
            Return "GetString1370"
        End Function
        Public Shared Function GetString1371() As String
            Return "GetString1371"
        End Function
        Public Shared Function GetString1372() As String
            Return "GetString1372"
        End Function
        Public Shared Function GetString1373() As String
            Return "GetString1373"
        End Function
        Public Shared Function GetString1374() As String
            Return "GetString1374"
        End Function
        Public Shared Function GetString1375() As String
            Return "GetString1375"
        End Function
        Public Shared Function GetString1376() As String
            Return "GetString1376"
        End Function
        Public Shared Function GetString1377() As String
            Return "GetString1377"
        End Function
        Public Shared Function GetString1378() As String
            Return "GetString1378"
        End Function
        Public Shared Function GetString1379() As String
            Return "GetString1379"
        End Function
        Public Shared Function GetString1380() As String
            Return "GetString1380"
        End Function
        Public Shared Function GetString1381() As String
            Return "GetString1381"
        End Function
        Public Shared Function GetString1382() As String
            Return "GetString1382"
        End Function
        Public Shared Function GetString1383() As String
            Return "GetString1383"
        End Function
        Public Shared Function GetString1384() As String
            Return "GetString1384"
        End Function
        Public Shared Function GetString1385() As String
            Return "GetString1385"
        End Function
        Public Shared Function GetString1386() As String
            Return "GetString1386"
        End Function
        Public Shared Function GetString1387() As String
            Return "GetString1387"
        End Function
        Public Shared Function GetString1388() As String
            Return "GetString1388"
        End Function
        Public Shared Function GetString1389() As String
            Return "GetString1389"
        End Function
        Public Shared Function GetString1390() As String
            Return "GetString1390"
        End Function
        Public Shared Function GetString1391() As String
            Return "GetString1391"
        End Function
        Public Shared Function GetString1392() As String
            Return "GetString1392"
        End Function
        Public Shared Function GetString1393() As String
            Return "GetString1393"
        End Function
        Public Shared Function GetString1394() As String
            Return "GetString1394"
        End Function
        Public Shared Function GetString1395() As String
            Return "GetString1395"
        End Function
        Public Shared Function GetString1396() As String
            Return "GetString1396"
        End Function
        Public Shared Function GetString1397() As String
            Return "GetString1397"
        End Function
        Public Shared Function GetString1398() As String
            Return "GetString1398"
        End Function
        Public Shared Function GetString1399() As String
            Return "GetString1399"
        End Function
        Public Shared Function GetString1400() As String
            Return "GetString1400"
        End Function
        Public Shared Function GetString1401() As String
            Return "GetString1401"
        End Function
        Public Shared Function GetString1402() As String
            Return "GetString1402"
        End Function
        Public Shared Function GetString1403() As String
            Return "GetString1403"
        End Function
        Public Shared Function GetString1404() As String
            Return "GetString1404"
        End Function
        Public Shared Function GetString1405() As String
            Return "GetString1405"
        End Function
        Public Shared Function GetString1406() As String
            Return "GetString1406"
        End Function
        Public Shared Function GetString1407() As String
            Return "GetString1407"
        End Function
        Public Shared Function GetString1408() As String
            Return "GetString1408"
        End Function
        Public Shared Function GetString1409() As String
            Return "GetString1409"
        End Function
        Public Shared Function GetString1410() As String
            Return "GetString1410"
        End Function
        Public Shared Function GetString1411() As String
            Return "GetString1411"
        End Function
        Public Shared Function GetString1412() As String
            Return "GetString1412"
        End Function
        Public Shared Function GetString1413() As String
            Return "GetString1413"
        End Function
        Public Shared Function GetString1414() As String
            Return "GetString1414"
        End Function
        Public Shared Function GetString1415() As String
            Return "GetString1415"
        End Function
        Public Shared Function GetString1416() As String
            Return "GetString1416"
        End Function
        Public Shared Function GetString1417() As String
            Return "GetString1417"
        End Function
        Public Shared Function GetString1418() As String
            Return "GetString1418"
        End Function
        Public Shared Function GetString1419() As String
            Return "GetString1419"
        End Function
        Public Shared Function GetString1421() As String
            Return "GetString1421"
        End Function
        Public Shared Function GetString1422() As String
            Return "GetString1422"
        End Function
        Public Shared Function GetString1423() As String
            Return "GetString1423"
        End Function
        Public Shared Function GetString1424() As String
            Return "GetString1424"
        End Function
        Public Shared Function GetString1425() As String
            Return "GetString1425"
        End Function
        Public Shared Function GetString1426() As String
            Return "GetString1426"
        End Function
        Public Shared Function GetString1427() As String
            Return "GetString1427"
        End Function
        Public Shared Function GetString1428() As String
            Return "GetString1428"
        End Function
        Public Shared Function GetString1429() As String
            Return "GetString1429"
        End Function
        Public Shared Function GetString1430() As String
            Return "GetString1430"
        End Function
        Public Shared Function GetString1431() As String
            Return "GetString1431"
        End Function
        Public Shared Function GetString1432() As String
            Return "GetString1432"
        End Function
        Public Shared Function GetString1433() As String
            Return "GetString1433"
        End Function
        Public Shared Function GetString1434() As String
            Return "GetString1434"
        End Function
        Public Shared Function GetString1435() As String
            Return "GetString1435"
        End Function
        Public Shared Function GetString1436() As String
            Return "GetString1436"
        End Function
        Public Shared Function GetString1437() As String
            Return "GetString1437"
        End Function
        Public Shared Function GetString1438() As String
            Return "GetString1438"
        End Function
        Public Shared Function GetString1439() As String
            Return "GetString1439"
        End Function
        Public Shared Function GetString1440() As String
            Return "GetString1440"
        End Function
        Public Shared Function GetString1441() As String
            Return "GetString1441"
        End Function
        Public Shared Function GetString1442() As String
            Return "GetString1442"
        End Function
        Public Shared Function GetString1443() As String
            Return "GetString1443"
        End Function
        Public Shared Function GetString1444() As String
            Return "GetString1444"
        End Function
        Public Shared Function GetString1445() As String
            Return "GetString1445"
        End Function
        Public Shared Function GetString1446() As String
            Return "GetString1446"
        End Function
        Public Shared Function GetString1447() As String
            Return "GetString1447"
        End Function
        Public Shared Function GetString1448() As String
            Return "GetString1448"
        End Function
        Public Shared Function GetString1449() As String
            Return "GetString1449"
        End Function
        Public Shared Function GetString1450() As String
            Return "GetString1450"
        End Function
        Public Shared Function GetString1451() As String
            Return "GetString1451"
        End Function
        Public Shared Function GetString1452() As String
            Return "GetString1452"
        End Function
        Public Shared Function GetString1453() As String
            Return "GetString1453"
        End Function
        Public Shared Function GetString1454() As String
            Return "GetString1454"
        End Function
        Public Shared Function GetString1455() As String
            Return "GetString1455"
        End Function
        Public Shared Function GetString1456() As String
            Return "GetString1456"
        End Function
        Public Shared Function GetString1457() As String
            Return "GetString1457"
        End Function
        Public Shared Function GetString1458() As String
            Return "GetString1458"
        End Function
        Public Shared Function GetString1459() As String
            Return "GetString1459"
        End Function
        Public Shared Function GetString1460() As String
            Return "GetString1460"
        End Function
        Public Shared Function GetString1461() As String
            Return "GetString1461"
        End Function
        Public Shared Function GetString1462() As String
            Return "GetString1462"
        End Function
        Public Shared Function GetString1463() As String
            Return "GetString1463"
        End Function
        Public Shared Function GetString1464() As String
            Return "GetString1464"
        End Function
        Public Shared Function GetString1465() As String
            Return "GetString1465"
        End Function
        Public Shared Function GetString1466() As String
            Return "GetString1466"
        End Function
        Public Shared Function GetString1467() As String
            Return "GetString1467"
        End Function
        Public Shared Function GetString1468() As String
            Return "GetString1468"
        End Function
        Public Shared Function GetString1469() As String
            Return "GetString1469"
        End Function
        Public Shared Function GetString1470() As String
            Return "GetString1470"
        End Function
        Public Shared Function GetString1471() As String
            Return "GetString1471"
        End Function
        Public Shared Function GetString1472() As String
            Return "GetString1472"
        End Function
        Public Shared Function GetString1473() As String
            Return "GetString1473"
        End Function
        Public Shared Function GetString1474() As String
            Return "GetString1474"
        End Function
        Public Shared Function GetString1475() As String
            Return "GetString1475"
        End Function
        Public Shared Function GetString1476() As String
            Return "GetString1476"
        End Function
        Public Shared Function GetString1477() As String
            Return "GetString1477"
        End Function
        Public Shared Function GetString1478() As String
            Return "GetString1478"
        End Function
        Public Shared Function GetString1479() As String
            Return "GetString1479"
        End Function
        Public Shared Function GetString1480() As String
            Return "GetString1480"
        End Function
        Public Shared Function GetString1481() As String
            Return "GetString1481"
        End Function
        Public Shared Function GetString1482() As String
            Return "GetString1482"
        End Function
        Public Shared Function GetString1483() As String
            Return "GetString1483"
        End Function
        Public Shared Function GetString1484() As String
            Return "GetString1484"
        End Function
        Public Shared Function GetString1485() As String
            Return "GetString1485"
        End Function
        Public Shared Function GetString1486() As String
            Return "GetString1486"
        End Function
        Public Shared Function GetString1487() As String
            Return "GetString1487"
        End Function
        Public Shared Function GetString1488() As String
            Return "GetString1488"
        End Function
        Public Shared Function GetString1489() As String
            Return "GetString1489"
        End Function
        Public Shared Function GetString1490() As String
            Return "GetString1490"
        End Function
        Public Shared Function GetString1491() As String
            Return "GetString1491"
        End Function
        Public Shared Function GetString1492() As String
            Return "GetString1492"
        End Function
        Public Shared Function GetString1493() As String
            Return "GetString1493"
        End Function
        Public Shared Function GetString1494() As String
            Return "GetString1494"
        End Function
        Public Shared Function GetString1495() As String
            Return "GetString1495"
        End Function
        Public Shared Function GetString1496() As String
            Return "GetString1496"
        End Function
        Public Shared Function GetString1497() As String
            Return "GetString1497"
        End Function
        Public Shared Function GetString1498() As String
            Return "GetString1498"
        End Function
        Public Shared Function GetString1499() As String
            Return "GetString1499"
        End Function
        Public Shared Function GetString1500() As String
            Return "GetString1500"
        End Function
        Public Shared Function GetString1501() As String
            Return "GetString1501"
        End Function
        Public Shared Function GetString1502() As String
            Return "GetString1502"
        End Function
        Public Shared Function GetString1503() As String
            Return "GetString1503"
        End Function
        Public Shared Function GetString1504() As String
            Return "GetString1504"
        End Function
        Public Shared Function GetString1505() As String
            Return "GetString1505"
        End Function
        Public Shared Function GetString1506() As String
            Return "GetString1506"
        End Function
        Public Shared Function GetString1507() As String
            Return "GetString1507"
        End Function
        Public Shared Function GetString1508() As String
            Return "GetString1508"
        End Function
        Public Shared Function GetString1509() As String
            Return "GetString1509"
        End Function
        Public Shared Function GetString1510() As String
            Return "GetString1510"
        End Function
        Public Shared Function GetString1511() As String
            Return "GetString1511"
        End Function
        Public Shared Function GetString1512() As String
            Return "GetString1512"
        End Function
        Public Shared Function GetString1513() As String
            Return "GetString1513"
        End Function
        Public Shared Function GetString1514() As String
            Return "GetString1514"
        End Function
        Public Shared Function GetString1515() As String
            Return "GetString1515"
        End Function
        Public Shared Function GetString1516() As String
            Return "GetString1516"
        End Function
        Public Shared Function GetString1517() As String
            Return "GetString1517"
        End Function
        Public Shared Function GetString1518() As String
            Return "GetString1518"
        End Function
        Public Shared Function GetString1519() As String
            Return "GetString1519"
        End Function
        Public Shared Function GetString1520() As String
            Return "GetString1520"
        End Function
        Public Shared Function GetString1521() As String
            Return "GetString1521"
        End Function
        Public Shared Function GetString1522() As String
            Return "GetString1522"
        End Function
        Public Shared Function GetString1523() As String
            Return "GetString1523"
        End Function
        Public Shared Function GetString1524() As String
            Return "GetString1524"
        End Function
        Public Shared Function GetString1525() As String
            Return "GetString1525"
        End Function
        Public Shared Function GetString1526() As String
            Return "GetString1526"
        End Function
        Public Shared Function GetString1529() As String
            Return "GetString1529"
        End Function
        Public Shared Function GetString1538() As String
            Return "GetString1538"
        End Function
        Public Shared Function GetString1539() As String
            Return "GetString1539"
        End Function
        Public Shared Function GetString1540() As String
            Return "GetString1540"
        End Function
        Public Shared Function GetString1541() As String
            Return "GetString1541"
        End Function
        Public Shared Function GetString1542() As String
            Return "GetString1542"
        End Function
        Public Shared Function GetString1543() As String
            Return "GetString1543"
        End Function
        Public Shared Function GetString1544() As String
            Return "GetString1544"
        End Function
        Public Shared Function GetString1545() As String
            Return "GetString1545"
        End Function
        Public Shared Function GetString1546() As String
            Return "GetString1546"
        End Function
        Public Shared Function GetString1547() As String
            Return "GetString1547"
        End Function
        Public Shared Function GetString1548() As String
            Return "GetString1548"
        End Function
        Public Shared Function GetString1549() As String
            Return "GetString1549"
        End Function
        Public Shared Function GetString1550() As String
            Return "GetString1550"
        End Function
        Public Shared Function GetString1551() As String
            Return "GetString1551"
        End Function
        Public Shared Function GetString1552() As String
            Return "GetString1552"
        End Function
        Public Shared Function GetString1553() As String
            Return "GetString1553"
        End Function
        Public Shared Function GetString1554() As String
            Return "GetString1554"
        End Function
        Public Shared Function GetString1555() As String
            Return "GetString1555"
        End Function
        Public Shared Function GetString1556() As String
            Return "GetString1556"
        End Function
        Public Shared Function GetString1557() As String
            Return "GetString1557"
        End Function
        Public Shared Function GetString1558() As String
            Return "GetString1558"
        End Function
        Public Shared Function GetString1559() As String
            Return "GetString1559"
        End Function
        Public Shared Function GetString1560() As String
            Return "GetString1560"
        End Function
        Public Shared Function GetString1561() As String
            Return "GetString1561"
        End Function
        Public Shared Function GetString1562() As String
            Return "GetString1562"
        End Function
        Public Shared Function GetString1563() As String
            Return "GetString1563"
        End Function
        Public Shared Function GetString1564() As String
            Return "GetString1564"
        End Function
        Public Shared Function GetString1565() As String
            Return "GetString1565"
        End Function
        Public Shared Function GetString1566() As String
            Return "GetString1566"
        End Function
        Public Shared Function GetString1567() As String
            Return "GetString1567"
        End Function
        Public Shared Function CachedString742() As String
            Return "CachedString742"
        End Function
        Public Shared Function CachedString743() As String
            Return "CachedString743"
        End Function
        Public Shared Function CachedString744() As String
            Return "CachedString744"
        End Function
        Public Shared Function CachedString745() As String
            Return "CachedString745"
        End Function
        Public Shared Function CachedString746() As String
            Return "CachedString746"
        End Function
        Public Shared Function CachedString747() As String
            Return "CachedString747"
        End Function
        Public Shared Function CachedString748() As String
            Return "CachedString748"
        End Function
        Public Shared Function CachedString749() As String
            Return "CachedString749"
        End Function
        Public Shared Function CachedString750() As String
            Return "CachedString750"
        End Function
        Public Shared Function CachedString751() As String
            Return "CachedString751"
        End Function
        Public Shared Function CachedString752() As String
            Return "CachedString752"
        End Function
        Public Shared Function CachedString753() As String
            Return "CachedString753"
        End Function
        Public Shared Function CachedString754() As String
            Return "CachedString754"
        End Function
        Public Shared Function CachedString755() As String
            Return "CachedString755"
        End Function
        Public Shared Function CachedString756() As String
            Return "CachedString756"
        End Function
        Public Shared Function CachedString757() As String
            Return "CachedString757"
        End Function
        Public Shared Function CachedString758() As String
            Return "CachedString758"
        End Function
        Public Shared Function CachedString759() As String
            Return "CachedString759"
        End Function
        Public Shared Function CachedString760() As String
            Return "CachedString760"
        End Function
        Public Shared Function CachedString761() As String
            Return "CachedString761"
        End Function
        Public Shared Function CachedString762() As String
            Return "CachedString762"
        End Function
        Public Shared Function CachedString763() As String
            Return "CachedString763"
        End Function
        Public Shared Function CachedString764() As String
            Return "CachedString764"
        End Function
        Public Shared Function CachedString765() As String
            Return "CachedString765"
        End Function
        Public Shared Function CachedString766() As String
            Return "CachedString766"
        End Function
        Public Shared Function CachedString767() As String
            Return "CachedString767"
        End Function
        Public Shared Function CachedString768() As String
            Return "CachedString768"
        End Function
        Public Shared Function CachedString769() As String
            Return "CachedString769"
        End Function
        Public Shared Function CachedString770() As String
            Return "CachedString770"
        End Function
        Public Shared Function CachedString771() As String
            Return "CachedString771"
        End Function
        Public Shared Function CachedString772() As String
            Return "CachedString772"
        End Function
        Public Shared Function CachedString773() As String
            Return "CachedString773"
        End Function
        Public Shared Function CachedString774() As String
            Return "CachedString774"
        End Function
        Public Shared Function CachedString775() As String
            Return "CachedString775"
        End Function
        Public Shared Function CachedString776() As String
            Return "CachedString776"
        End Function
        Public Shared Function CachedString777() As String
            Return "CachedString777"
        End Function
        Public Shared Function CachedString778() As String
            Return "CachedString778"
        End Function
        Public Shared Function CachedString779() As String
            Return "CachedString779"
        End Function
        Public Shared Function CachedString780() As String
            Return "CachedString780"
        End Function
        Public Shared Function CachedString781() As String
            Return "CachedString781"
        End Function
        Public Shared Function CachedString782() As String
            Return "CachedString782"
        End Function
        Public Shared Function CachedString783() As String
            Return "CachedString783"
        End Function
        Public Shared Function CachedString784() As String
            Return "CachedString784"
        End Function
        Public Shared Function CachedString785() As String
            Return "CachedString785"
        End Function
        Public Shared Function CachedString786() As String
            Return "CachedString786"
        End Function
        Public Shared Function CachedString787() As String
            Return "CachedString787"
        End Function
        Public Shared Function CachedString788() As String
            Return "CachedString788"
        End Function
        Public Shared Function CachedString789() As String
            Return "CachedString789"
        End Function
        Public Shared Function CachedString790() As String
            Return "CachedString790"
        End Function
        Public Shared Function CachedString791() As String
            Return "CachedString791"
        End Function
        Public Shared Function CachedString792() As String
            Return "CachedString792"
        End Function
        Public Shared Function CachedString793() As String
            Return "CachedString793"
        End Function
        Public Shared Function CachedString794() As String
            Return "CachedString794"
        End Function
        Public Shared Function CachedString795() As String
            Return "CachedString795"
        End Function
        Public Shared Function CachedString796() As String
            Return "CachedString796"
        End Function
        Public Shared Function CachedString797() As String
            Return "CachedString797"
        End Function
        Public Shared Function CachedString798() As String
            Return "CachedString798"
        End Function
        Public Shared Function CachedString799() As String
            Return "CachedString799"
        End Function
        Public Shared Function CachedString800() As String
            Return "CachedString800"
        End Function
        Public Shared Function CachedString801() As String
            Return "CachedString801"
        End Function
        Public Shared Function CachedString802() As String
            Return "CachedString802"
        End Function
        Public Shared Function CachedString803() As String
            Return "CachedString803"
        End Function
        Public Shared Function CachedString804() As String
            Return "CachedString804"
        End Function
        Public Shared Function CachedString805() As String
            Return "CachedString805"
        End Function
        Public Shared Function CachedString806() As String
            Return "CachedString806"
        End Function
        Public Shared Function CachedString807() As String
            Return "CachedString807"
        End Function
        Public Shared Function CachedString808() As String
            Return "CachedString808"
        End Function
        Public Shared Function CachedString809() As String
            Return "CachedString809"
        End Function
        Public Shared Function CachedString810() As String
            Return "CachedString810"
        End Function
        Public Shared Function CachedString811() As String
            Return "CachedString811"
        End Function
        Public Shared Function CachedString812() As String
            Return "CachedString812"
        End Function
        Public Shared Function CachedString813() As String
            Return "CachedString813"
        End Function
        Public Shared Function CachedString814() As String
            Return "CachedString814"
        End Function
        Public Shared Function CachedString815() As String
            Return "CachedString815"
        End Function
        Public Shared Function CachedString816() As String
            Return "CachedString816"
        End Function
        Public Shared Function CachedString817() As String
            Return "CachedString817"
        End Function
        Public Shared Function CachedString818() As String
            Return "CachedString818"
        End Function
        Public Shared Function CachedString819() As String
            Return "CachedString819"
        End Function
        Public Shared Function CachedString820() As String
            Return "CachedString820"
        End Function
        Public Shared Function CachedString821() As String
            Return "CachedString821"
        End Function
        Public Shared Function CachedString822() As String
            Return "CachedString822"
        End Function
        Public Shared Function CachedString823() As String
            Return "CachedString823"
        End Function
        Public Shared Function CachedString824() As String
            Return "CachedString824"
        End Function
        Public Shared Function CachedString825() As String
            Return "CachedString825"
        End Function
        Public Shared Function CachedString826() As String
            Return "CachedString826"
        End Function
        Public Shared Function CachedString827() As String
            Return "CachedString827"
        End Function
        Public Shared Function CachedString828() As String
            Return "CachedString828"
        End Function
        Public Shared Function CachedString829() As String
            Return "CachedString829"
        End Function
        Public Shared Function CachedString830() As String
            Return "CachedString830"
        End Function
        Public Shared Function CachedString831() As String
            Return "CachedString831"
        End Function
        Public Shared Function CachedString832() As String
            Return "CachedString832"
        End Function
        Public Shared Function CachedString833() As String
            Return "CachedString833"
        End Function
        Public Shared Function CachedString834() As String
            Return "CachedString834"
        End Function
        Public Shared Function CachedString835() As String
            Return "CachedString835"
        End Function
        Public Shared Function CachedString836() As String
            Return "CachedString836"
        End Function
        Public Shared Function CachedString837() As String
            Return "CachedString837"
        End Function
        Public Shared Function CachedString838() As String
            Return "CachedString838"
        End Function
        Public Shared Function CachedString839() As String
            Return "CachedString839"
        End Function
        Public Shared Function CachedString840() As String
            Return "CachedString840"
        End Function
        Public Shared Function CachedString841() As String
            Return "CachedString841"
        End Function
        Public Shared Function CachedString842() As String
            Return "CachedString842"
        End Function
        Public Shared Function CachedString843() As String
            Return "CachedString843"
        End Function
        Public Shared Function CachedString844() As String
            Return "CachedString844"
        End Function
        Public Shared Function CachedString845() As String
            Return "CachedString845"
        End Function
        Public Shared Function CachedString846() As String
            Return "CachedString846"
        End Function
        Public Shared Function CachedString847() As String
            Return "CachedString847"
        End Function
        Public Shared Function CachedString848() As String
            Return "CachedString848"
        End Function
        Public Shared Function CachedString849() As String
            Return "CachedString849"
        End Function
        Public Shared Function CachedString850() As String
            Return "CachedString850"
        End Function
        Public Shared Function CachedString851() As String
            Return "CachedString851"
        End Function
        Public Shared Function CachedString852() As String
            Return "CachedString852"
        End Function
        Public Shared Function CachedString853() As String
            Return "CachedString853"
        End Function
        Public Shared Function CachedString854() As String
            Return "CachedString854"
        End Function
        Public Shared Function CachedString855() As String
            Return "CachedString855"
        End Function
        Public Shared Function CachedString856() As String
            Return "CachedString856"
        End Function
        Public Shared Function CachedString857() As String
            Return "CachedString857"
        End Function
        Public Shared Function CachedString858() As String
            Return "CachedString858"
        End Function
        Public Shared Function CachedString859() As String
            Return "CachedString859"
        End Function
        Public Shared Function CachedString860() As String
            Return "CachedString860"
        End Function
        Public Shared Function CachedString861() As String
            Return "CachedString861"
        End Function
        Public Shared Function CachedString862() As String
            Return "CachedString862"
        End Function
        Public Shared Function CachedString863() As String
            Return "CachedString863"
        End Function
        Public Shared Function CachedString864() As String
            Return "CachedString864"
        End Function
        Public Shared Function CachedString865() As String
            Return "CachedString865"
        End Function
        Public Shared Function CachedString866() As String
            Return "CachedString866"
        End Function
        Public Shared Function CachedString867() As String
            Return "CachedString867"
        End Function
        Public Shared Function CachedString868() As String
            Return "CachedString868"
        End Function
        Public Shared Function CachedString869() As String
            Return "CachedString869"
        End Function
        Public Shared Function CachedString870() As String
            Return "CachedString870"
        End Function
        Public Shared Function CachedString871() As String
            Return "CachedString871"
        End Function
        Public Shared Function CachedString872() As String
            Return "CachedString872"
        End Function
        Public Shared Function CachedString873() As String
            Return "CachedString873"
        End Function
        Public Shared Function CachedString874() As String
            Return "CachedString874"
        End Function
        Public Shared Function CachedString875() As String
            Return "CachedString875"
        End Function
        Public Shared Function CachedString876() As String
            Return "CachedString876"
        End Function
        Public Shared Function CachedString877() As String
            Return "CachedString877"
        End Function
        Public Shared Function CachedString878() As String
            Return "CachedString878"
        End Function
        Public Shared Function CachedString879() As String
            Return "CachedString879"
        End Function
        Public Shared Function CachedString880() As String
            Return "CachedString880"
        End Function
        Public Shared Function CachedString881() As String
            Return "CachedString881"
        End Function
        Public Shared Function CachedString882() As String
            Return "CachedString882"
        End Function
        Public Shared Function CachedString883() As String
            Return "CachedString883"
        End Function
        Public Shared Function CachedString884() As String
            Return "CachedString884"
        End Function
        Public Shared Function CachedString885() As String
            Return "CachedString885"
        End Function
        Public Shared Function CachedString886() As String
            Return "CachedString886"
        End Function
        Public Shared Function CachedString887() As String
            Return "CachedString887"
        End Function
        Public Shared Function CachedString888() As String
            Return "CachedString888"
        End Function
        Public Shared Function CachedString889() As String
            Return "CachedString889"
        End Function
        Public Shared Function CachedString890() As String
            Return "CachedString890"
        End Function
        Public Shared Function CachedString891() As String
            Return "CachedString891"
        End Function
        Public Shared Function CachedString892() As String
            Return "CachedString892"
        End Function
        Public Shared Function CachedString893() As String
            Return "CachedString893"
        End Function
        Public Shared Function CachedString894() As String
            Return "CachedString894"
        End Function
        Public Shared Function CachedString895() As String
            Return "CachedString895"
        End Function
        Public Shared Function CachedString896() As String
            Return "CachedString896"
        End Function
        Public Shared Function CachedString897() As String
            Return "CachedString897"
        End Function
        Public Shared Function CachedString898() As String
            Return "CachedString898"
        End Function
        Public Shared Function CachedString899() As String
            Return "CachedString899"
        End Function
        Public Shared Function CachedString900() As String
            Return "CachedString900"
        End Function
        Public Shared Function CachedString901() As String
            Return "CachedString901"
        End Function
        Public Shared Function CachedString902() As String
            Return "CachedString902"
        End Function
        Public Shared Function CachedString903() As String
            Return "CachedString903"
        End Function
        Public Shared Function CachedString904() As String
            Return "CachedString904"
        End Function
        Public Shared Function CachedString905() As String
            Return "CachedString905"
        End Function
        Public Shared Function CachedString906() As String
            Return "CachedString906"
        End Function
        Public Shared Function CachedString907() As String
            Return "CachedString907"
        End Function
        Public Shared Function CachedString908() As String
            Return "CachedString908"
        End Function
        Public Shared Function CachedString909() As String
            Return "CachedString909"
        End Function
        Public Shared Function CachedString910() As String
            Return "CachedString910"
        End Function
        Public Shared Function CachedString911() As String
            Return "CachedString911"
        End Function
        Public Shared Function CachedString912() As String
            Return "CachedString912"
        End Function
        Public Shared Function CachedString913() As String
            Return "CachedString913"
        End Function
        Public Shared Function CachedString914() As String
            Return "CachedString914"
        End Function
        Public Shared Function CachedString915() As String
            Return "CachedString915"
        End Function
        Public Shared Function CachedString916() As String
            Return "CachedString916"
        End Function
        Public Shared Function CachedString917() As String
            Return "CachedString917"
        End Function
        Public Shared Function CachedString918() As String
            Return "CachedString918"
        End Function
        Public Shared Function CachedString919() As String
            Return "CachedString919"
        End Function
        Public Shared Function CachedString920() As String
            Return "CachedString920"
        End Function
        Public Shared Function CachedString921() As String
            Return "CachedString921"
        End Function
        Public Shared Function CachedString922() As String
            Return "CachedString922"
        End Function
        Public Shared Function CachedString923() As String
            Return "CachedString923"
        End Function
        Public Shared Function CachedString924() As String
            Return "CachedString924"
        End Function
        Public Shared Function CachedString925() As String
            Return "CachedString925"
        End Function
        Public Shared Function CachedString926() As String
            Return "CachedString926"
        End Function
        Public Shared Function CachedString927() As String
            Return "CachedString927"
        End Function
        Public Shared Function CachedString928() As String
            Return "CachedString928"
        End Function
        Public Shared Function CachedString929() As String
            Return "CachedString929"
        End Function
        Public Shared Function CachedString930() As String
            Return "CachedString930"
        End Function
        Public Shared Function CachedString931() As String
            Return "CachedString931"
        End Function
        Public Shared Function CachedString932() As String
            Return "CachedString932"
        End Function
        Public Shared Function CachedString933() As String
            Return "CachedString933"
        End Function
        Public Shared Function CachedString934() As String
            Return "CachedString934"
        End Function
        Public Shared Function CachedString935() As String
            Return "CachedString935"
        End Function
        Public Shared Function CachedString936() As String
            Return "CachedString936"
        End Function
        Public Shared Function CachedString937() As String
            Return "CachedString937"
        End Function
        Public Shared Function CachedString938() As String
            Return "CachedString938"
        End Function
        Public Shared Function CachedString939() As String
            Return "CachedString939"
        End Function
        Public Shared Function CachedString940() As String
            Return "CachedString940"
        End Function
        Public Shared Function CachedString941() As String
            Return "CachedString941"
        End Function
        Public Shared Function CachedString942() As String
            Return "CachedString942"
        End Function
        Public Shared Function CachedString943() As String
            Return "CachedString943"
        End Function
        Public Shared Function CachedString944() As String
            Return "CachedString944"
        End Function
        Public Shared Function CachedString945() As String
            Return "CachedString945"
        End Function
        Public Shared Function CachedString946() As String
            Return "CachedString946"
        End Function
        Public Shared Function CachedString947() As String
            Return "CachedString947"
        End Function
        Public Shared Function CachedString948() As String
            Return "CachedString948"
        End Function
        Public Shared Function CachedString949() As String
            Return "CachedString949"
        End Function
        Public Shared Function CachedString950() As String
            Return "CachedString950"
        End Function
        Public Shared Function CachedString951() As String
            Return "CachedString951"
        End Function
        Public Shared Function CachedString952() As String
            Return "CachedString952"
        End Function
        Public Shared Function CachedString953() As String
            Return "CachedString953"
        End Function
        Public Shared Function CachedString954() As String
            Return "CachedString954"
        End Function
        Public Shared Function CachedString955() As String
            Return "CachedString955"
        End Function
        Public Shared Function CachedString956() As String
            Return "CachedString956"
        End Function
        Public Shared Function CachedString957() As String
            Return "CachedString957"
        End Function
        Public Shared Function CachedString958() As String
            Return "CachedString958"
        End Function
        Public Shared Function CachedString959() As String
            Return "CachedString959"
        End Function
        Public Shared Function CachedString960() As String
            Return "CachedString960"
        End Function
        Public Shared Function CachedString961() As String
            Return "CachedString961"
        End Function
        Public Shared Function CachedString962() As String
            Return "CachedString962"
        End Function
        Public Shared Function CachedString963() As String
            Return "CachedString963"
        End Function
        Public Shared Function CachedString964() As String
            Return "CachedString964"
        End Function
        Public Shared Function CachedString965() As String
            Return "CachedString965"
        End Function
        Public Shared Function CachedString966() As String
            Return "CachedString966"
        End Function
        Public Shared Function CachedString967() As String
            Return "CachedString967"
        End Function
        Public Shared Function CachedString968() As String
            Return "CachedString968"
        End Function
        Public Shared Function CachedString969() As String
            Return "CachedString969"
        End Function
        Public Shared Function CachedString970() As String
            Return "CachedString970"
        End Function
        Public Shared Function CachedString971() As String
            Return "CachedString971"
        End Function
        Public Shared Function CachedString972() As String
            Return "CachedString972"
        End Function
        Public Shared Function CachedString973() As String
            Return "CachedString973"
        End Function
        Public Shared Function CachedString974() As String
            Return "CachedString974"
        End Function
        Public Shared Function CachedString975() As String
            Return "CachedString975"
        End Function
        Public Shared Function CachedString976() As String
            Return "CachedString976"
        End Function
        Public Shared Function CachedString977() As String
            Return "CachedString977"
        End Function
        Public Shared Function CachedString978() As String
            Return "CachedString978"
        End Function
        Public Shared Function CachedString979() As String
            Return "CachedString979"
        End Function
        Public Shared Function CachedString980() As String
            Return "CachedString980"
        End Function
        Public Shared Function CachedString981() As String
            Return "CachedString981"
        End Function
        Public Shared Function CachedString982() As String
            Return "CachedString982"
        End Function
        Public Shared Function CachedString983() As String
            Return "CachedString983"
        End Function
        Public Shared Function CachedString984() As String
            Return "CachedString984"
        End Function
        Public Shared Function CachedString985() As String
            Return "CachedString985"
        End Function
        Public Shared Function CachedString986() As String
            Return "CachedString986"
        End Function
        Public Shared Function CachedString987() As String
            Return "CachedString987"
        End Function
        Public Shared Function CachedString988() As String
            Return "CachedString988"
        End Function
        Public Shared Function CachedString989() As String
            Return "CachedString989"
        End Function
        Public Shared Function CachedString990() As String
            Return "CachedString990"
        End Function
        Public Shared Function CachedString991() As String
            Return "CachedString991"
        End Function
        Public Shared Function CachedString992() As String
            Return "CachedString992"
        End Function
        Public Shared Function CachedString993() As String
            Return "CachedString993"
        End Function
        Public Shared Function CachedString994() As String
            Return "CachedString994"
        End Function
        Public Shared Function CachedString995() As String
            Return "CachedString995"
        End Function
        Public Shared Function CachedString996() As String
            Return "CachedString996"
        End Function
        Public Shared Function CachedString997() As String
            Return "CachedString997"
        End Function
        Public Shared Function CachedString998() As String
            Return "CachedString998"
        End Function
        Public Shared Function CachedString999() As String
            Return "CachedString999"
        End Function
        Public Shared Function CachedString1000() As String
            Return "CachedString1000"
        End Function
        Public Shared Function CachedString1001() As String
            Return "CachedString1001"
        End Function
        Public Shared Function CachedString1002() As String
            Return "CachedString1002"
        End Function
        Public Shared Function CachedString1003() As String
            Return "CachedString1003"
        End Function
        Public Shared Function CachedString1004() As String
            Return "CachedString1004"
        End Function
        Public Shared Function CachedString1005() As String
            Return "CachedString1005"
        End Function
        Public Shared Function CachedString1006() As String
            Return "CachedString1006"
        End Function
        Public Shared Function CachedString1007() As String
            Return "CachedString1007"
        End Function
        Public Shared Function CachedString1008() As String
            Return "CachedString1008"
        End Function
        Public Shared Function CachedString1009() As String
            Return "CachedString1009"
        End Function
        Public Shared Function CachedString1010() As String
            Return "CachedString1010"
        End Function
        Public Shared Function CachedString1011() As String
            Return "CachedString1011"
        End Function
        Public Shared Function CachedString1012() As String
            Return "CachedString1012"
        End Function
        Public Shared Function CachedString1013() As String
            Return "CachedString1013"
        End Function
        Public Shared Function CachedString1014() As String
            Return "CachedString1014"
        End Function
        Public Shared Function CachedString1015() As String
            Return "CachedString1015"
        End Function
        Public Shared Function CachedString1016() As String
            Return "CachedString1016"
        End Function
        Public Shared Function CachedString1017() As String
            Return "CachedString1017"
        End Function
        Public Shared Function CachedString1018() As String
            Return "CachedString1018"
        End Function
        Public Shared Function CachedString1019() As String
            Return "CachedString1019"
        End Function
        Public Shared Function CachedString1020() As String
            Return "CachedString1020"
        End Function
        Public Shared Function CachedString1021() As String
            Return "CachedString1021"
        End Function
        Public Shared Function CachedString1022() As String
            Return "CachedString1022"
        End Function
        Public Shared Function CachedString1023() As String
            Return "CachedString1023"
        End Function
        Public Shared Function CachedString1024() As String
            Return "CachedString1024"
        End Function
        Public Shared Function CachedString1025() As String
            Return "CachedString1025"
        End Function
        Public Shared Function CachedString1026() As String
            Return "CachedString1026"
        End Function
        Public Shared Function CachedString1027() As String
            Return "CachedString1027"
        End Function
        Public Shared Function CachedString1028() As String
            Return "CachedString1028"
        End Function
        Public Shared Function CachedString1029() As String
            Return "CachedString1029"
        End Function
        Public Shared Function CachedString1030() As String
            Return "CachedString1030"
        End Function
        Public Shared Function CachedString1031() As String
            Return "CachedString1031"
        End Function
        Public Shared Function CachedString1032() As String
            Return "CachedString1032"
        End Function
        Public Shared Function CachedString1033() As String
            Return "CachedString1033"
        End Function
        Public Shared Function CachedString1034() As String
            Return "CachedString1034"
        End Function
        Public Shared Function CachedString1035() As String
            Return "CachedString1035"
        End Function
        Public Shared Function CachedString1036() As String
            Return "CachedString1036"
        End Function
        Public Shared Function CachedString1037() As String
            Return "CachedString1037"
        End Function
        Public Shared Function CachedString1038() As String
            Return "CachedString1038"
        End Function
        Public Shared Function CachedString1039() As String
            Return "CachedString1039"
        End Function
        Public Shared Function CachedString1040() As String
            Return "CachedString1040"
        End Function
        Public Shared Function CachedString1041() As String
            Return "CachedString1041"
        End Function
        Public Shared Function CachedString1042() As String
            Return "CachedString1042"
        End Function
        Public Shared Function CachedString1043() As String
            Return "CachedString1043"
        End Function
        Public Shared Function CachedString1044() As String
            Return "CachedString1044"
        End Function
        Public Shared Function CachedString1045() As String
            Return "CachedString1045"
        End Function
        Public Shared Function CachedString1046() As String
            Return "CachedString1046"
        End Function
        Public Shared Function CachedString1047() As String
            Return "CachedString1047"
        End Function
        Public Shared Function CachedString1048() As String
            Return "CachedString1048"
        End Function
        Public Shared Function CachedString1049() As String
            Return "CachedString1049"
        End Function
        Public Shared Function CachedString1050() As String
            Return "CachedString1050"
        End Function
        Public Shared Function CachedString1051() As String
            Return "CachedString1051"
        End Function
        Public Shared Function CachedString1052() As String
            Return "CachedString1052"
        End Function
        Public Shared Function CachedString1053() As String
            Return "CachedString1053"
        End Function
        Public Shared Function CachedString1054() As String
            Return "CachedString1054"
        End Function
        Public Shared Function CachedString1055() As String
            Return "CachedString1055"
        End Function
        Public Shared Function CachedString1056() As String
            Return "CachedString1056"
        End Function
        Public Shared Function CachedString1057() As String
            Return "CachedString1057"
        End Function
        Public Shared Function CachedString1058() As String
            Return "CachedString1058"
        End Function
        Public Shared Function CachedString1059() As String
            Return "CachedString1059"
        End Function
        Public Shared Function CachedString1060() As String
            Return "CachedString1060"
        End Function
        Public Shared Function CachedString1061() As String
            Return "CachedString1061"
        End Function
        Public Shared Function CachedString1062() As String
            Return "CachedString1062"
        End Function
        Public Shared Function CachedString1063() As String
            Return "CachedString1063"
        End Function
        Public Shared Function CachedString1064() As String
            Return "CachedString1064"
        End Function
        Public Shared Function CachedString1065() As String
            Return "CachedString1065"
        End Function
        Public Shared Function CachedString1066() As String
            Return "CachedString1066"
        End Function
        Public Shared Function CachedString1067() As String
            Return "CachedString1067"
        End Function
        Public Shared Function CachedString1068() As String
            Return "CachedString1068"
        End Function
        Public Shared Function CachedString1069() As String
            Return "CachedString1069"
        End Function
        Public Shared Function CachedString1070() As String
            Return "CachedString1070"
        End Function
        Public Shared Function CachedString1071() As String
            Return "CachedString1071"
        End Function
        Public Shared Function CachedString1072() As String
            Return "CachedString1072"
        End Function
        Public Shared Function CachedString1073() As String
            Return "CachedString1073"
        End Function
        Public Shared Function CachedString1074() As String
            Return "CachedString1074"
        End Function
        Public Shared Function CachedString1075() As String
            Return "CachedString1075"
        End Function
        Public Shared Function CachedString1076() As String
            Return "CachedString1076"
        End Function
        Public Shared Function CachedString1077() As String
            Return "CachedString1077"
        End Function
        Public Shared Function CachedString1078() As String
            Return "CachedString1078"
        End Function
        Public Shared Function CachedString1079() As String
            Return "CachedString1079"
        End Function
        Public Shared Function CachedString1080() As String
            Return "CachedString1080"
        End Function
        Public Shared Function CachedString1081() As String
            Return "CachedString1081"
        End Function
        Public Shared Function CachedString1082() As String
            Return "CachedString1082"
        End Function
        Public Shared Function CachedString1083() As String
            Return "CachedString1083"
        End Function
        Public Shared Function CachedString1084() As String
            Return "CachedString1084"
        End Function
        Public Shared Function CachedString1085() As String
            Return "CachedString1085"
        End Function
        Public Shared Function CachedString1086() As String
            Return "CachedString1086"
        End Function
        Public Shared Function CachedString1087() As String
            Return "CachedString1087"
        End Function
        Public Shared Function CachedString1088() As String
            Return "CachedString1088"
        End Function
        Public Shared Function CachedString1089() As String
            Return "CachedString1089"
        End Function
        Public Shared Function CachedString1090() As String
            Return "CachedString1090"
        End Function
        Public Shared Function CachedString1091() As String
            Return "CachedString1091"
        End Function
        Public Shared Function CachedString1092() As String
            Return "CachedString1092"
        End Function
        Public Shared Function CachedString1093() As String
            Return "CachedString1093"
        End Function
        Public Shared Function CachedString1094() As String
            Return "CachedString1094"
        End Function
        Public Shared Function CachedString1095() As String
            Return "CachedString1095"
        End Function
        Public Shared Function CachedString1096() As String
            Return "CachedString1096"
        End Function
        Public Shared Function CachedString1097() As String
            Return "CachedString1097"
        End Function
        Public Shared Function CachedString1098() As String
            Return "CachedString1098"
        End Function
        Public Shared Function CachedString1099() As String
            Return "CachedString1099"
        End Function
        Public Shared Function CachedString1100() As String
            Return "CachedString1100"
        End Function
        Public Shared Function CachedString1101() As String
            Return "CachedString1101"
        End Function
        Public Shared Function CachedString1102() As String
            Return "CachedString1102"
        End Function
        Public Shared Function CachedString1103() As String
            Return "CachedString1103"
        End Function
        Public Shared Function CachedString1104() As String
            Return "CachedString1104"
        End Function
        Public Shared Function CachedString1105() As String
            Return "CachedString1105"
        End Function
        Public Shared Function CachedString1106() As String
            Return "CachedString1106"
        End Function
    End Class
End Namespace
