''' <summary>
''' GlobarVar holds program-wide state. A VB Module compiles to a shared type, so each field below
''' has exactly one copy for the whole process. Any code in Proof_concept can reach it by bare name,
''' and it lives until the process exits. Lists created with New exist from the module's first use.
''' Nothing in this module empties them, so results from one scan remain until a caller clears them.
''' ArrayList is not synchronised: if a worker thread fills these lists while a form reads them,
''' that access needs a lock or ArrayList.Synchronized.
''' </summary>
Module GlobarVar
''' <summary>
''' Declared without New, so dris is Nothing until something assigns it. Calling Add, Count or For
''' Each on it first throws NullReferenceException.
''' </summary>
Public dris As ArrayList
''' <summary>
''' Porn_favs and the lists below are created at module initialisation and hold untyped Object
''' items. Each reader has to cast an entry back to whatever type the writer stored.
''' </summary>
Public Porn_favs As New ArrayList

''' <summary>
''' TextFileExt starts empty, so any lookup against it finds nothing until entries are added.
''' </summary>
Public TextFileExt As New ArrayList
''' <summary>
''' frm_result is Nothing until a Result_view instance is assigned. Code that uses it must run after
''' that assignment or check for Nothing first.
''' </summary>
Public frm_result As Result_view

''' <summary>
''' ImagFile, TextFile, VideoFile and DisguisedFile start empty. Because they are module-level, a
''' second scan appends to whatever the first scan left unless they are cleared in between.
''' </summary>
Public ImagFile As New ArrayList
''' <summary>
''' Emptying these lists between scans with Clear keeps each list object, so any form or variable
''' that already holds a reference sees the emptied list. Assigning a New ArrayList instead leaves
''' those holders pointing at the old contents, while new results go into the new list that only
''' later readers of the field will see.
''' </summary>
Public TextFile As New ArrayList
''' <summary>
''' VideoFile is independent of PornVideoFile and PornVideoFileName below. Adding a path here does
''' not put it in either of those lists, and removing it there does not remove it here, so a caller
''' that wants a video in both places must add it to each and remove it from each.
''' </summary>
Public VideoFile As New ArrayList
''' <summary>
''' DisguisedFile and DisguisedSafelist are separate lists with no link in this module. A path
''' listed in DisguisedSafelist still lands in DisguisedFile unless the code that fills
''' DisguisedFile checks the safelist before adding, or some caller removes the entry afterwards.
''' </summary>
Public DisguisedFile As New ArrayList
''' <summary>
''' Audio is kept only as a running count here, while images, text and video also have lists. The
''' explicit 0 matches the Integer default, and nothing in this module resets it between scans.
''' </summary>
Public AudioFileCount As Integer = 0
''' <summary>
''' PornImagFile and PornImagFileName are separate lists, as are the video pair below. When a writer
''' adds to both in the same step, index i of one pairs with index i of the other. Removing or
''' inserting in only one list then shifts every later pairing.
''' </summary>
Public PornImagFile As New ArrayList
''' <summary>
''' ArrayList.Remove takes out only the first item equal to its argument. If either list holds
''' duplicates, removing a path from PornImagFile by value and a name from PornImagFileName by value
''' can take entries at different indexes and break the pairing. Calling RemoveAt with the same
''' index on both lists keeps every later pair aligned.
''' </summary>
Public PornImagFileName As New ArrayList
''' <summary>
''' PornTextFile has no companion name list, unlike the image and video results. Whatever a writer
''' stores here is the only per-item record of a text hit in this module, and a reader must cast
''' each entry back to the type that writer used.
''' </summary>
Public PornTextFile As New ArrayList
''' <summary>
''' PornVideoFile and PornVideoFileName follow the same index pairing as the image pair. Calling
''' ArrayList.Sort on either list alone reorders only that list and breaks every pairing. Any
''' ordering therefore has to be applied to both lists in step, or to a combined view built from
''' matching indexes.
''' </summary>
Public PornVideoFile As New ArrayList
''' <summary>
''' Count on PornVideoFileName equals Count on PornVideoFile only while every writer adds to both
''' lists. Once they differ, an index that is valid in the longer list throws
''' ArgumentOutOfRangeException when used on the shorter one. A loop that walks both should
''' therefore run to the smaller Count.
''' </summary>
Public PornVideoFileName As New ArrayList
''' <summary>
''' Audio hits get a name list here but no PornAudioFile list, and the general audio tally is the
''' AudioFileCount integer rather than a list. In this module, this name list is the only per-item
''' record of audio results.
''' </summary>
Public PornAudioFileName As New ArrayList
''' <summary>
''' PornTypedUrls starts empty and is filled only by callers. Its entries carry whatever form the
''' caller stored, so comparisons against it depend on that form.
''' </summary>
Public PornTypedUrls As New ArrayList
''' <summary>
''' Saflist and the four typed safelists start empty, so until the user adds entries nothing is
''' excluded. Each list is independent: an entry in ImageSafelist has no effect on lookups in
''' VideoSafelist, AudioSafelist or DisguisedSafelist.
''' </summary>
Public Saflist As New ArrayList
''' <summary>
''' ArrayList.Contains compares entries with Object.Equals, which for String is ordinal and
''' case-sensitive. If a caller checks a safelist with Contains, "C:\Pics\a.jpg" does not match a
''' stored "c:\pics\a.jpg", and a path with a trailing space does not match one without. The lookup
''' scans the list from the start, so its cost grows with the number of entries.
''' </summary>
Public ImageSafelist As New ArrayList
''' <summary>
''' ArrayList accepts duplicates, so adding the same entry twice stores it twice. A later Remove
''' takes out only the first copy, and Contains still finds the second, so the entry stays excluded
''' until every copy is gone.
''' </summary>
Public VideoSafelist As New ArrayList
''' <summary>
''' AudioSafelist sits beside AudioFileCount, which is a plain counter. An audio file listed here
''' changes that count only if the counting code checks this list before it increments. A count
''' taken before an entry is added is not reduced afterwards.
''' </summary>
Public AudioSafelist As New ArrayList
''' <summary>
''' Items are stored as Object. A safelist filled with strings and checked with a value of another
''' type, such as a FileInfo, never matches, because String.Equals returns False for any argument
''' that is not a String. The same holds in reverse when FileInfo objects are stored and strings are
''' looked up.
''' </summary>
Public DisguisedSafelist As New ArrayList
''' <summary>
''' Both counters start at 0 because that is the Integer default. They are not reset here, so a
''' caller running a second scan must zero them or the totals accumulate.
''' </summary>
Public file_count, urls_count As Integer
''' <summary>
''' three is one string whose pipe characters separate alternatives, and entries such as [_\W]cum
''' use regular-expression syntax, where [_\W] matches one underscore or non-word character. Read as
''' a .NET Regex, [_\W]anal[_\W] needs such a character on both sides: "x_anal_y" matches that
''' alternative, while " analysis" does not, because y is a word character. A bracketed entry cannot
''' match at the very start of the text, since nothing precedes it there. Mixed-case entries such as
''' Voyeur match lowercase text only with RegexOptions.IgnoreCase. The final segment has no trailing
''' pipe, because a pipe there would add an empty alternative that matches any text.
''' </summary>
Public three As String = "sixty nine|" & _
"busty|" & _
"interracial|" & _
"milf|" & _
"Voyeur|" & _
"twat|" & _
"babe|" & _
"cheat|" & _
"domination|" & _
"dyke|" & _
"ethnic|" & _
"fisting|" & _
"footjob|" & _
"forplay|" & _
"foursome|" & _
"handjob|" & _
"hirsute|" & _
"housewife|" & _
"kiss|" & _
"ladyboy|" & _
"mistress|" & _
"mmf|" & _
"oral|" & _
"panties|" & _
"plumper|" & _
"rimjob|" & _
"spreading|" & _
"tranny|" & _
"underwear|" & _
"undress|" & _
"uniform|" & _
"Upskirt|" & _
"vixen|" & _
"virgin|" & _
"vibrator|" & _
"wettshirt|" & _
"blonde|" & _
"[_\W]cum|" & _
"[_\W]hard on|" & _
"[_\W]blow job|" & _
"adult|" & _
"[_\W]anal[_\W]|" & _
"[_\W]anus[_\W]|" & _
"[_\W]ass[_\W]|" & _
"asshole|" & _
"babes|" & _
"bbw|" & _
"beauty|" & _
"bikini|" & _
"bitch|" & _
"blondes|" & _
"blowjob|" & _
"bondage|" & _
"boobs|" & _
"booty|" & _
"breast|" & _
"cheerleaders|" & _
"chicks|" & _
"[_\W]clit|" & _
"cock|" & _
"cunt|" & _
"cumshot|" & _
"[_\W]dick|" & _
"dildo|" & _
"doggy|" & _
"ebony|" & _
"[_\W]erotic|" & _
"fantasy|" & _
"fantasies|" & _
"fetish|" & _
"fuck|" & _
"fucking|" & _
"gang|" & _
"[_\W]gay[_\W]|" & _
"g-string|" & _
"gstring|" & _
"hardcore|" & _
"hentai|" & _
"[_\W]hooter|" & _
"horny|" & _
"hustler|" & _
"incest|" & _
"kinky|" & _
"latex|" & _
"lesbian|" & _
"libido|" & _
"licking|" & _
"lingerie|" & _
"[_\W]lover[_\W]|" & _
"[_\W]lovers[_\W]|" & _
"[_\W]lust[_\W]|" & _
"masturbat|" & _
"masturbation|" & _
"[_\W]mature|" & _
"naked|" & _
"naughty|" & _
"[_\W]nasty|" & _
"nipple|" & _
"nude|" & _
"orgasm|" & _
"orgy|" & _
"panty|" & _
"penis|" & _
"[_\W]petticoat[_\W]|" & _
"playboy|" & _
"playgirl|" & _
"[_\W]pervert|" & _
"pimp[_\W]|" & _
"porn|" & _
"pussy|" & _
"[_\W]pussi|" & _
"rape|" & _
"[_\W]screw[_\W]|" & _
"[_\W]screwed[_\W]|" & _
"[_\W]seductive[_\W]|" & _
"seduction|" & _
"sex|" & _
"sexual|" & _
"shaft|" & _
"shemale|" & _
"slave|" & _
"sleazy|" & _
"slut|" & _
"[_\W]smut[_\W]|" & _
"softcore|" & _
"sperm|" & _
"[_\W]stud[_\W]|" & _
"suck|" & _
"handjob|" & _
"girl|" & _
"tease|" & _
"teasing|" & _
"tits|" & _
"titty|" & _
"[_\W]topless|" & _
"tgp|" & _
"vagina|" & _
"whore|" & _
"xxx|amateur|backdoor|bang|forbidden|torture|beaver|phallus"

''' <summary>
''' web is one pipe-separated string built from literal chunks that break mid-term, so only a pipe
''' ends a term: "3d-se" followed by "xgames" yields the single term 3d-sexgames. Split on "|" and
''' compared as plain text, dots and question marks are literal characters. Used as a Regex pattern,
''' each dot matches any character and ? makes the previous character optional. Because the first
''' alternative is sex, any text containing sex matches whatever the later terms are. Repeated terms
''' add no matches that the first copy did not already give.
''' </summary>
Public web As String = "sex|" & _
"007post|0verflow|1-free-porn-free-porn-free-porn|1-sexe|1-sexy-babe|10000posturassexuales|100freesex/movie|100teens|101amateurs|101pose.net|111k|13cm." & _
"product.co.jp|18-20.org|18honeys|18it|18ok|18plusteens|18to21|19nitten/free|1a-poppen.de/community|1by-day|1eyed-beaver|1forarab|1freepornfinder" & _
"|1night-heaven|1on1wholesale.co.uk|1st-models|1stsexstories|2000-sex|2001photo|213.215.144.81|2adultflashgames|2desejos|2dollarwhores|2hot2sexy|3d-se" & _
"xgames|3dslut|3rd-art|4cfnm|4freesexlinks|4jon|4love.ro|4whw/celebrity|69adulttoys|69stream|6relax.de|7cv|7she|906090modelos.ar|90minute.co.uk|992" & _
"58|9fudb|9planets.jp/meteor|a-e-c.org|a-kaguya|a-studio.pl|a1-asian.co.uk|a1-teenpussy|aaa-fuzoku|aaacumshots|aaba-about|aahsex|aardvarkarchie|ab18.d" & _
"e|abadboyamateur|abbydreams|abbywinters|abc-sexo|abcsexologia|abi.pl|abkingdom|ables-hardcore-pics|abragirls|absolumentfemmes|absolutely-beautiful-w" & _
"omen|absolutelymale|absolutelymale|absolutevm18|abusado.br|aby|aby-sex|academy-girls.co.uk|acemassage.net|achcisex.cz|aclasscelebs|acmebondage|acmovie" & _
"pass|aconti|action-sexxx|actionchat/chat/index.shtml|actionjav|actionlove|active-soft.jp|actual-porn|actualincest|ad-box|ad-fuzoku|adailymovie|adam-o" & _
"g-eva.dk|adamaeva.cz|adameve|adameve.fr|adammale|addyourpics|adigital-fantasy|adlbooks|adressesx|adrianasage|adult-anime-pictures|adult-list|adult-mo" & _
"dels|adult-porn-gallery|adult-porn-site|adult-videos|adult-wholesale|adult.backwash|adult.cz|adultangel|adultbizforum|adultcash|adultchamberofcommerc" & _
"e|adultcheck|adultcheck|adultcheck|adultcontent.ca|adultcrowd|adultcybersites|adultdreams|adultdvdbeyond|adultdvdexplorer|adultdvdmarketplace|adultdvd" & _
"now|adultdvdreviews|adultdvdtalk|adultdvdtoday|adultedvdx|adultegratuit|adulteurocontent|adultfriendfinder|adultfuntoys.co.uk|adultfyi|adultgamesite/|" & _
"adultinsider|adultkey|adultlegalporn2go|adultlicious|adultlinkpost|adultlinks.nl|adultlounge|adultloveline|adultmastercash|adultmatchdoctor|adultmatchm" & _
"aker.au|adultmovienetwork|adultmovies-x|adultmovieztation|adultpass|adultpaymaster|adultplanetdvd|adultplatinum|adultplayroom|adultplex|adultpond|adu" & _
"ltpornguide|adultranking|adultrated|adultrevenueservice|adultrevenueservice|adultreviews|adults-xxx-pics|adultsallowed/wm/index.php|adultsexygames|a" & _
"dultsights|adultsite-reviews|adultsitesurfer|adultsonlytravel|adultstaffing|adulttemplates|adulttoy|adultvideonation|adultvideoprofit|adultwebgames|adu" & _
"ltwebmasterinfo|adultwebmasters|adultwebmasters.au|adultwebmasterworld|adultwork.co.uk|adultxmodels|adultxxxmegasite|advancedsubmitter|adventice|adwer|" & _
"aebn|aebn|affairgirls.co.uk|affiliate.firstaffair.de|afriboyz|after.co.jp|afundasao.blogspot|agalleryofnudes|agama-seznamka.cz|age-soft.co.jp|agechec" & _
"k|agency-provocateur|agency-vip-escort.de|agencytouchofclass.co.uk|agnieszka.pl|ahotsexychick|ail-soft|aimaiti|aimeesweet|ainews|aipbg|akashaweb|akiba-k|ak" & _
"iralane|akt.de|akts.de|al4a|alicesoft|all-erotica|all-free-sex-free-sex-free-sex-free-sex|all-petite-teens|all-porn|all-sex-links|all-teen-porn|all-xxx" & _
"-erotica|allabout.co.jp/entertainment/adultvideo|allasiandvd|allbestporno|alleybaggett.net|allfreeteenporn|allgaydirectory|allgaylinx|allhotlinks|allinte" & _
"rnal|allme|allme|allofem|allpetite|allpornpass|allredheads|allsexadvice|allsexguide|allsexguide|allsexvids|allsexycelebs|allstarcelebrity|allteens|alltr" & _
"iplex|alltwinks|almightyzeus|aloveshop|alphababes.co.uk|alrojo.ar|alsscan|alstermodelle.de|altagaylinks/main.htm|altpenis|altplayground.net|alwaysaroused" & _
"girl.blogspot|alyssateen|amadorasonline.br|amamostravestis|amandalexx|amantis.net/tienda|amatersex.sk|amateur-housewives|amateurcanada|amateurcreampie|amat" & _
"eurempire|amateurindex|amateurmature|amateurpages|amateurreview|amateurshomepage|amateurslibertins|amateursweb|amateurupskirts|amatorlandia.pl|amator" & _
"turk|amatuer-girls|amaturevideos|amazingcum|amazingindians|amazingpass|amazingpass|amazingtails|amazingteenbabes|amazingtwinks|amazingty|amazonsoul|ambe" & _
"rlynx|ambersamateurhardcore|ambersamateurhardcore|amds.jp|americandamsels|americasexshop.ar|amezor.to|aminaked|amityworld|amor|amor-frau|amournoir|amp" & _
"ersandlinks|amvc|amytaylor.net|anal-mania|anal-sex-hardcore-sex|analfanatics|analrectal|analsexyes|anarkasis/eroticon/home.htm|anastassja|anettehome|angels" & _
"-of-asia|angelsoflondon|angelsofporn|angiexxx|animal98|animalsex|anime-toons|anime-town|animegroup.ru|animemix.ru|animenaked|animetric|animezonearg.info|" & _
"ann-angel|annas-angels.co.uk|annasexlinks|anniesprinkle.org|annsummers|annsummersuncut|annuaire-histoire-erotique|annuaireporno|annysxxx|anonse-bdsm.pl|" & _
"anonse.erotyczne.biz|anonseerotyczne.pl|anonsik.pl|anotheradultboard|antarvasna|antoki.16.forumer/index.php|antonvideo|anunciox|anzwers|aolcontacts|a" & _
"onde/indicacao/sexo/sexo.htm|apaixonante|apcsites|apelist|apmhostedgalleries|aport|applicot|aqua-girl|aquatapes|arab-sex.org|arabian-sex|arabictranssexu" & _
"al|arcaton|archive.xusenethome.html|archivehentai|archivodefamosas|area52hkh.net|argenchicas.ar|argentinavoyeur.ar|ariagiovanni|arings|ars-vivendi.de|ar" & _
"t-x.at|artfan|artmam|artsex.ro|arvent|arzen25.freeweb.hu|asacp.org|ascrocco.it|asexstories|ashleyrenee|ashtonmoore|asiacarrera|asian-chicks|asian-facia" & _
"l-cumshot|asian-man|asian-sex-tours|asian-sluts|asian-ts|asianavidol|asiandaily|asianguys|asianheats|asianladyboysxxx|asiannudesindex.html|asianology|asia" & _
"nplayboy|asianpornoground|asianpornstars|asianscreens|asianselection|asianseries.net/index.html|asiansexexpress|asiansexgazette|asianthumbs.org|asiant" & _
"humbsex|askjolene|askmenlove/index.html|asp-promotion|aspd|asprimas.br|assparade|asstr.org|asstraffic|asstraffic|asstraffic|athleticmodelguild|atkexotics" & _
"|atkingdomhairy|atkmodels|atkol|atlanticcompanions|attackers|augenweide|august-soft|augustlive|aunmas/salud/sexo|auntpolly|auntyagony|ausmodels|aussieam" & _
"ateursnude|aussieescorts.au|aussiejewel|aussiesexposed|australian-babe|australian-escorts.au|av-karma|av-opera.jp|avchina|aventertainments|avisbabes|av" & _
"n|avninsider|avnonline|avtower|awesomecontent|awesomesexxx|awm-resource.de|awm.name|awwboard|aysum|baalee|babeinvasion|babeland|babeland|babeland/sexinfo" & _
"|babemoon|baberankings|babesincorporated|babesinheels|babylon1|babylongirls.co.uk|bacanal.cl|badgirlsblog|badpuppy|badrussiangirls|bagdad|bairesgirls." & _
"ar|baisito|balticsex|banana-sexshop|bangbus|bangkoktonight|bangthumbs|bangthumbs|bannercity|banzaihentai|bared-online|baredbeauties|barely19|barely19|b" & _
"arelyevil|baremistress|baycityblues|BayCouples|bb5.jp|bbcd.de|bbones|bbs.mediumpimpin|bbs.porncity|bbspink|bbwsex4u|bcn-gay|bdsm-chat|bdsm.cz/Default.aspx|bd" & _
"sm.org.ru|bdsm.pl|bdsmforall|bdsmlibrary|bdsmorgies|bdsmtoybox|bdsmzaken.nl|be-seen-here.co.uk|beachhunters|beanflickingcuties|bear-licious|bearmen|be" & _
"astforum|beastmaster.dk|beautiful-woman|beautifulblondbabes|beautifulnudegirls|beautyasianboys|bedfellow|bedroombondage|bedroomsports|beladasemana.br|belami" & _
"online|belasvip|bellaslist|belledejour-uk.blogspot|bellesamoureuses|bellezzevip|belswing.be|ben-dover|bendricks|bentleysoflondon|berlinintim.de|best-of-all" & _
".net|best-of-nudes|best-pics-4u|bestannunci|bestescort4u|bestiality|besucherzahlen|bettersex|bettiepage|bettydodson|bg-lesbian|bg-sex|bgeast|big-boobs-big" & _
"-boobs|bigandfirm|bigblackcockz|bigbreastarchive|bigbuttbrazil|bigcocksex|bigcocktightpussy|bigdesire.co.jp|bigdoggie|biggercity|bighung|bigli.ru|bigmax|" & _
"bigmorkal|bigmuscle|bigpayment|bigsexmpegs|bigsexmpegs|bigsextoystore|bigtitsroundasses|bigtittysite|bijouworld|bikinimodelz|bikinivoyeur|bilara|bilatinm" & _
"en|bildetoppen|bindher|bishop.gr.jp|bizarre-sex.ws|bizarremag|black-babes-naked|black-nymphos|black-tgirls|blackbabe|blackdicksinblondechicks|blacklabella" & _
"|blackluxure|blacknudecelebrities|blackpackage.co.jp|blackpussylovers|blacksensations|blacksexdreams|blacksonblondes|blacksonblondes|blackstyle.de|blackte" & _
"ase|blackvaginafinder|blissbox|blog.awm-resource.de|blog.dtiblog|blog.onet.pl/adult_blog.html|blogtravestis.blogspot|blondesandbrunettes|blondesonsouth" & _
"beach|blondesonsouthbeach|blowfish|blowjob-blog|bluecelebrities|bluedesignstudios|bluedoor|blueflyadult|bluenudes|bluescort|blusex|boards.xbiz|bobs-tgi" & _
"rls|bogotagay|bondage|bondagecompanion|bondagedirectory|bondagepictures|bondagewatch|bondandmayfair|boneme|boneme|BONEPRONE|booballistics|boobfeast|boob" & _
"find|boobsquad|boobyfucking|boogie-blog|booklocker|books-rose|bordellfuehrer.de|borrachas|boundasianamateurs|boyfetish|boyfriend.dk|boys4u.nl|boysfirstti" & _
"me|boyzparty|brasilgirls.pop.br|brawl-hall|brazilbang|brazilian-transsexuals|breastybabes|brentcorriganonline|brianabanks|brianspage|brickhousebetty.net|" & _
"britishhardcorebabes|brokecollegegirls|brunettefantasies|brustverein.de|buckscash|bucksfactory|buddys-pics|budplant|budum.br|buffrooster|bum|bump.gr.jp|" & _
"bunka.co.jp|bunniesoflondon.co.uk|bunny-g|bunnypoker|burningangel|buscasexo.ar|buscorelatos|bushdvd|busty2|bustybaby|bustysexyteeny|busygirls|butik6|butt" & _
"browser|butts.sweetloads|buydvdporn|buyeuroporn|c-darts|cadaver.org|cadesexo.br|cadinot.fr|calendaritop|caligulaweb.ar|call-girl.jp|call-girls.net|call-k" & _
"elly|camaholics|cameolingerie|camgirlslive|camgirlslive|campus-pussy|camz.nl|can-am|canadahentai|canadian-babes|canadianshagger|canal96|candidcam|candyco" & _
"atedteens|captainstabbin|caracasporno|caramel-box|caribesexy|carlaantonelli|carolcox|carpediem.fr|cartoondirectory|cartoonsexmania|cartoonx|casahot|caseys" & _
"cumshots|cassiopeiastars.dk|castfetish|cat69desires.html|catfight|cathyscraving|catlist|catlist|cavr|cazzo.de|cdgirls|cdlc-xxx|cdlc-xxx|cekc.by|celeb-nud" & _
"ity|celebclub.jp|celebmovie|celebnakedness|celebritaitaliane.it|celebritybeauties.net|celebritymorgue|celebritymoviearchive|celebs-n-vintage|celebsinc|c" & _
"elebsmovies-online|celebsxposed|celection|celeste-fox|centralamateur|cfnmparty.co.uk|chameleonsubmitter|chantili.ig.br|charliejoanne|charmelingerie|chaser" & _
"mag|chastity-uk.co.uk|chat.amateurmasters|chat.coupe.de|chat2002.de|cheapandchic-london-escorts|cheaptutorials|cheatingxxxwife|cheergirls|cherrygirls.co." & _
"uk|chicaerotica.net|chicasmanga|chicasperu|chicktrick|china-adult|chinese-punishment|chinmaster|chistescalientes|chlanie.net|chocolatefantasies|christi" & _
"esroom|christineleduc.nl|christineyoung|ChristyCanyon|chubbyloving|chyoo|cianarose|cicarelli.iespana.escicarelli|cienporcienfamosas|cinesex.ch|cinnamon" & _
"bunz|circlejerkboys|circus.nandemo.gr.jp|cirkuseros.nu|citybutterflies|citytours-gr|cityvibe|ckm.pl|clams-angels|classicpornstars|classygal|clean-porn-mo" & _
"vies|cleansheets|cleos-porn-links|cleverclits|clickcash|clima-x|cliterati.co.uk|clitlickinlesbians|clittytitty|clockup.net|club-adulte|club-ecstasy|club-" & _
"sexyloo|club-x.info|club.telepoliscallejonoscuro|clubhombre|clubjenna|clublezmovies|clubmandylynn|clubnifield|clubpassion1|clubsandy|clubseventeen|clubs" & _
"umision|cndb|cns24.de|coccozella|cockncum|cocksickle|colegialasrubias|colight|collarchat|collarme|collegefuckfest|colorclimax|coltstudio|comeasyouare|com" & _
"ingout.free.fr" & _
"|comixxx.ru|comixxxarchive|complets.co.jp|comptiq|compudollars|concorde.fr|condom|condoms.au|confession-intime|conner.de|contactossex|contatos.br|conto" & _
"erotico.br|contoseroticos.br|contosfemininos.br|conysgirls|coolos|coolvideoclips|corporalpunishments|cosmos-escorts|coupe.de|couples.jp|cowlist|cozyc" & _
"ampustheforum|cozyfrog|crapville|crazydoctors|crazynakedchick|crazyxxx3dworld|creamlog.org|croatianvideo|croporn|cross-net.co.jp|crosscross.jp|cruel|cr" & _
"uisingforsex|cs371|cu2day.nl|cualquiera.ar|cuckold-forum.net|cuckolds|cuckoldvideoclips|cucumberlinks|cum-shots-online|cum-slut-pics|cum2oasis|cumfacedasi" & _
"ans|cumfiesta|cumfiesta|cumgag|cumm.co.uk|cumshotsplace|cumtheatre|cupido.no|curlydavid|cutegirlfriend|cuteindiangirls|cutepet.org|cutesexylesbians|cyb" & _
"er-pirates|cyber-sex-linksindex.html|cyberage|cyberage|cyberdvdx|cybererotixxx|cyberfreehost|cybernetbucks|cybernooky|cyberrandka.pl|cybersex-live|cybersex" & _
"4free|cybersexe.biz|cybersexent|cyberteenxxx|cybertown|cyc-soft.co.jp|czechboys|daddyswap|daily-porn-pics|dailydosage|dailypornmovies|dailysteam|dailytee" & _
"npix|damseldiary|danerd|dangerdave.au|dangman|danni|dansmovies|darenzia|darkmsstress.ateros|darksecret|darkwanderer|dating123.de|datingfast|datinggold|da" & _
"vecummings|dawnmariesdream|dawnofsin|dawnsplace|daysnavi.info|dazereader|dbgals|dbjmedia|dbjmedia|dcup|ddd-tits|deai.for-ladies|debenport|dedelind|deephorizon|" & _
"defaceherface|dejavu|deliciosasonline|delicious-women|delih|dellwebmedia|deltadivenere|deluxearchive|deluxelinks|deriheru-gogo|deseosadultos.ar/index.html|d" & _
"esertcuties|desibabes|desifantasy|dessousshop|devilsdesires|devilsfilm|diablice.pl|dialerschutz.de|dianajameson|diariodaputa.blogspot|dicasdesexo.br|dickfl" & _
"ash/phpBB2|dickievirgin|dickmansdesign|dickshow|dieboerse.de|dieselcash|digibucks|digitalplayground|dimout|dir.eroticsurf|directsex|directvideoanddvd|d" & _
"irtydara|dirtydara.com|dirtylatingirls|dirtyparadise|dirtyparadise|dirtypornlinks|dirtypornlinks|disney-x|dita.net|divaescort|dk-sex.dk|do-jaja|doctor-links" & _
"|doctorg|dodger.co.uk|dofantasy|dojinshi.biz/hentai|dollarmachine|dollforum|domina.ms|domina.sk|domina.ws|dominaohio|dominazone.de|donstalens|dorcel|dorce" & _
"lshop|dragginladies|drago99|drbeme.cz|drbizzaro|dream7000|dreamcam.br|drinkmorepostmore|drsin|druuna|dudesnude|dudesoffcampus|dump.iof.ru|dungeonnet|dvda" & _
"sian|dvderotik|dvdland.it|dvdporno.es|dvdsex.co.il|dvdtek.fr|dynamix|e-freesex|e-muvanje|e-scorts.co.uk|e-station.org|e.webringhub?sid=&amp;ring=hentff98&" & _
"amp;id=&amp;list|e2etoy|eadultcomics|eadultgames|eamore.pl|earlmiller|eastboys/en/free|eastboys/en/index.php|easyerotica|easygals|easypic|eatmylesbianpus" & _
"sy|ebanned|ebare.co.uk|ebaumsworld|ebisu-theory|ebony-on-ivory|ebonyblack|ebonyjoy|ebonypussyworld|ecchi.fr|edenfantasys|edepsizresimler|eduarda|effexmedia|eg" & _
"zotyczne.pl|ejbdotcom|ejzbrokenangelz|elaisted|elbutanero|electriqueboutique|elegantbelles.co.uk|elf-game.co.jp|eliseerotic|ellinude|elorgasmo|emmasballo" & _
"ons|endsurfer|endsurfer|enemarotica|entrenos.ar|entreswingers.ar|enudeteen|envisionextadult|epantyhoseland|epiccash|epicdreams|epicgals|episode-web.tv/inde" & _
"x.html|erados|erandka.pl|ericacampbell|ericatv|erochat.ru|erodvd.nl|erogamescape.dyndns.org/~ap2/ero/toukei_kaiseki|erogen.ru|erogeschichten|eroladies.de|er" & _
"opazintys.lt|eroplanet|eros-atlanta|eros-carolina|eros-chicago|eros-dc|eros-guide|eros-houston|eros-la|eros-miami|eros-michigan|eros-minn|eros-ny|eros-oh" & _
"io|eros-reno|eros-sandiego|eros-seattle|eros-toronto|eros-zine|erosasia|erosblog|erosboutique|erosdc.it|eroshentai|eroshop.lt|erositaliahome.htm|eroskop.p" & _
"l|erosmania.br|erostranssexuals|erosway|eroteka.pl|erotic-adventure|erotic-artworkstop100|erotic-nudity|erotic4u|erotica|erotica-readers|erotica.cidadein" & _
"ternet.br|eroticanoir|eroticasearch|eroticillusions|erotickyobchod.cz|eroticlothing.co.uk|eroticplaytime|eroticprints.org|eroticstories|eroticsurf|erot" & _
"icteenpussy|eroticy|eroticy|erotik-pp|erotik24-shop.de|erotika|erotika.co.yu|erotika.lt|erotikchat4free.de|erotikdvd.biz|erotikexpress|erotikforum.at" & _
"|erotikindex.at|erotikknett.no|erotikmix.dk|erotikum.de|erotinet|erotischeverhalen|erotyczne-opowiadania.pl|eroware.nl|escandalopublico|escort-ireland" & _
"|escort-romania.ro|escort.cz|escortblogs.net|escortdate.dk|escortforum|escortguide.dk|escortplatinum|escorts|escorts-canada|escorts-gallery|escortsbaires." & _
"ar|escortslist.co.uk|escortsmania|escortsnz|escortstonight|escortstoplist|escualita|escude.co.jp|escupido|eteenbabes|ethnic-ladies|ethnorotica|etopsex|eu" & _
"nuch.org|european-escorts|europedates|eurorevenue|eurowebtainment|eveangel|evil-comics|exclusivecontent|executivemaleescorts|exhibitionistworld|exkluzivs" & _
"hop.hu|exmasters|exotic-tgirls|exoticelite|exoticstarmodels|exoticsworld|exqueens|extasia.ch|extasy.ar|extremepaychecks|extremepaychecks|extremepaychecks" & _
"|extremerestraints|extremesexxx|exxxotica|exxxotica|exxxotica.dk|eyesontheworld|f-d-h.net|f-lib|f5biz|facialcum-shots|facialhumiliation|facialmasters|facia" & _
"lsearch|facialsquirts|fairygothmother|faitdufric|fakeclub|falconstudios|famosasmexicanasdesnudas|famosasportuguesas|famousbabesindex.htm|fanarchive|fandc." & _
"co.jp|fans.redclouds/mrshifty|fantasies|fantasticfacials|fantasyfeeder|fantasylingerie.au|fantezii|fareastmedia|fatfred|femalecelebrities|femalecompanions|" & _
"femaledom|femalefirst.co.uk/board|femdomabuse|femdomcity|femdomlinxindex.html|femfeet|femflood|femsupremacy|fesrouge.free.fr|fetbot/Links|fetish|fetish-fa" & _
"ctory|fetish-film.ch|fetish-live|fetish-sex-zone|fetishbank|fetishcash|fetishhits|fetishhits|fetishhitsgallery|fetishhotel|fetishnation|fetishsexpics|fet" & _
"ishtown.net|fetishuniverse.org|fetishview|fetite|ffaforumindex.php|ffstockings|fhgstore|fhpicturegalleries|ficeb|fictionmania|films-x.tv|filmsexe|filthyl" & _
"esbians|finalteens|findadeath|finder-x|findgaypix|findpics.net|findsex.br|fineartnude|finedate.co.uk|firstaffair.de|fisting|fisting-lesbians|fivestardvd|f" & _
"ivestarfc|fivestarlaser|fjut|fkk-artemis.de|flamingowrestling|flash-in-public|flashcash|flashfactorporn|flashmodels.de|flashmountain|flashyourrack|fleshb" & _
"ot|fleshlight|flirt.sk|flirt4free|floyd-agency|flyntdigital|fmconceptsinc|fode-me|fomenko|foodporn|footfriends|footworld|forbiddensearch|forcedexistence|f" & _
"orcedfemdom/index.html|forcefantasies|forestofporn|fornudewomen|foro-escorts.ar|foroerotico|forthegirls|forum.hot1069|forums.gaywidewebmasters|forums.livi" & _
"ngwithstyle|forums.weboverdrive|fotoanonse.pl|fotosamadoras.br|fotosdesexo.br|fotosprivadas|fotovideoporno|foxclub.de|foxybabes.au|foxyflix|foxyflix.com|" & _
"france.co.jp|frauenerotik.de|freakmommas|freddyandeddy|free-amateurs-sex|free-asian-porn-pictures|free-fuck-pix|free-handjobs|free-lesbian-xxx-pics|fr" & _
"ee-manga-hentai|free-nude-gallery|free-porn-lord|free-porn-post|free-porno.cz|free-sex-pix|free-teen-sex-xxx-porn-pics|free-world-sex|free-x-movies|free-x" & _
"xx-archives|free-xxx-archives|free4sex|free4sex|free6|freeadultdivx|freeblackpics|freeblacksnatch|freecartoonsex|freechica|freegaypix|freegaypornfinder|f" & _
"reegaysex|freeheaven|freehostedgalleries|freehotpics|freehotpornvideos|freehugemovies/movies.shtml|freenetpass|freeones|freepornmovies-xxx|freepornpixxx" & _
"|freesexxxxpics|freesitexxx|freespeechcoalition|freexdvd|freexxxpixs|frenchcum|freshteen|frogsex|frontwing.jp|ftvcash|ftvgirls|ftvgirls|fu-an.jp|fu-lin|fuc" & _
"kableteens|fuckedhardteens|fuckingmachines|fuckingmachines|fuckpicsandmovies|fufufu.tv|fullgospelranch|fulllatin|fun-factory|fun4two.nl|funinaustralia|fu" & _
"nny|funny-pictures|funnyinside|funpic.de|fuorissimo|furnitureporn|fuuzoku-tv|fuzoku-townpage|fuzoku.jp|g-collections|g4me.ar|gabbia|gabrielerigon.it|gagne" & _
"-un-max|gal-leering|galaxiagay.org|galaxy-of-terror|galge|gallerieporno|gallerysubmitter|gallerysurfer|gallfree|game-style.jp|gamelink|gammacash|gammacash" & _
"|gang-bang-party.de|gangbangmodels|gapehosted|gapethatass|garterbeltsstockingsandsuspenders|garvgraphx|gatas-qb.blogspot|gaultier-xbbs/board1.html|gay|gay" & _
"-serbia|gay.be|gay.bg|gay.pl|gayasianshop|gaybeef|gaybuenosaires.ar|gaycash|gaychat.de|gaychile|gaycostarica|gaydemon|gaygaye|gayguatemala|gayguide.net|gay" & _
"host4free|gaylife.pl|gaylinkcontent|gaymainstreet|gaypaintings|gayperu|gaypixpost|gaypornblog|gayporntown|gayro|gayromeo|gaystage|gaytoz|gayvn|gayvox|gay" & _
"widewebmasters|gazo-chga_ch.html|gecce.org|gee|gejowo.pl|gemidos.ar|genesismagazine|gentonline|german-adult-news|germanlucy|gesext.de|getcybercash|getgi" & _
"rls|ghastlycomic|gigacash|gigagalleries|ginalynn|ginassmut|girl3d|girls4u.nl|girlsfromipanema|girlsfuckinghard|girlsinbikinis.org|girlskissing.co.uk|girls" & _
"ondemand.net|girlsphotos.net|girlswearingskirts|girlswithbigtits|girlwithaonetrackmind.blogspot|glamour1|glamourmodels|glamourmodelsgonebad|glamourmodel" & _
"sgonebad|gloria-brame|gloryholecity|glsplanet.terra.br|gnomiz|go-clicks.de|go2lesbianbordello|goatlist|goddessannika|goddessclub|gofuckyourself|gofukuoka.ne" & _
"t|goodshit.phlap.net|goodvibes|googirls|google/Top/Adult|goregasm|gothicsluts|gothicundine|gqonline.it|gramponante|grannyfreesex|grannynudes|gratis-porno" & _
".dk|gratis6.dk|gratuit-hentai|gratuit3x|greatsexcontent.dk|greeneyes|greenguyandjimboard/index.php|greh|grizzli-edition|groove2000|gry-erotyczne.gery.pl|" & _
"gryerotyczne.info|gryerotyczne.pl|guerillatraffic|guidemag|guilty-soft|gulagay|guysonvideo|h-anime|h-engo|hadashi.product.co.jp|hahsex|hairychat|hairyvideo" & _
"s|hairywomenblog|halhal|halpho|hamiltonsescorts|hanky-panky-college|hans-wurst.de|hanse-sex.de|happyhentai|happysex.ch|hardcore-indian-girls|hardcoredigita" & _
"l|hardcoregossip|hardcorehomeland|hardcoremovieforum|hardcorepicsandmovies|hardcoresbabes|hardcoreteenpussy|hardtoon|hardyoung|harenchi.co.jp|harrymuff|has" & _
"nil|hautegp|hawaiidreamgirls|hawt|headnet.ru|heart-world|heaven666.org|heavenlycelebrities|heavenlycurves|hebrewsex|heleninha.br|hellafreeporn|henryandju" & _
"ne|hentagon|hentai-land|hentai-suki|hentai-top100|hentai.cz|hentai3d|hentaicapitol|hentaifactory.nu|hentaigamer|hentaikiss|hentaikitty|hentaineko|henta" & _
"iperversion|hentaiportal|hentaisocialclub/ganguro/|hepsiguzel|herkku|hhboy|hi8.cc|high-heels-forum|highqualitypanties|himeyashop|hiphopyaik|histoires-de-se" & _
"xe.net|hisxpress|hkbdsm/shop|hknightlife|hksexnet|hobbyfreundin.de|hobbyhausbesuche.de|hocakes|hoes|hogtied|hoisit|holein-1.jp|holio|hollywood.weblog.pt|" & _
"holyseal|home.freeuk.net/webbuk|homemade-sex-toys|homo|homunculus|honour.co.uk|hook-net.jp|hookers.nl|hornybabeseries|hornyhumor|hornymodelboys|hornysau" & _
"sage|hornysilver|hornyslutlinks|hornyteenz|hornytroll|host-page|host2.jp|hot-porn-sites|hotblondes|hotbody|hotcartoon.br|hotdesertknights|hotescort.nl|hot" & _
"gaygirls|hothouse|hotindianbabe|hotjoy.de|hotlivevideo|hotspace.be|hotspermfacials|hotterthan|hottropicalbabes|hotvegasgirls|hotwife|houseofgord|houseofp" & _
"leasuresxxx|howtohavegoodsex|hpic|hpics|hqlinks|hqpornlinks|hqseek|hteens|humiliatrix|humoursexy|hundiesgalleries|hunkhunter|hun" & _
"terscash|hurenclub|hurenforen.to|hurenmagazin|hush-hush|hush-hush.co.uk|husler|husler|hustler|hustlercontent|hypnox|iafd|ichigobbs.net|iconlandia.it|ic" & _
"ucams|ideapocket|ideepthroat|idflibertine|idleriot|ifun|illusion.jp|ilove.cn|ilovebacon|imagenetion|imagine-contact|imagine-tokyo|imagostudios|immorale|im" & _
"moralporn|immoralporn|incest.on.arena.ne.jp|incestcartoons|incestcash|incesttaboo|incesttheater|incontri-on-line|incontriitalia|independentladies.net|ind" & _
"ian-fantasy|indian-sex-links|indian-sex-pictures|indiansex4u|indiansexstories|indiasex|indiasexguide|inet-cash.de|infinite-pleasures|infinitee-designs|in" & _
"formedconsent.co.uk|infospiral|ingayporn|innocenteve|inpraise|insaneorgy|intensecash|interbiu|interheart.co.jp|interracial-candy|interracial-site|inter" & _
"racialinstinct|interracialmansex|interweb.spb|inthecrack|intimate-escorts.co.uk|intimatemeetings.co.uk|intimka.ru|inxesse|iomilu|ionpromotionindex.html|i" & _
"oxxx|iporno.pl|ir-orgy|irishindependentescorts|iseekgirls|iskuri|isoteens|itzukiaiyaoi.webcindario|iubita.ro|ivlim|iwantboobies|j-fetish|jabarchives|" & _
"jackoffmaterial|jacquieetmichel|jadedvideo|jagin.de|janesguide|janesguideindex.html|japan-av|japancoeds|japanesegirls|japanhardcoremovies|japansm|japholic" & _
"|jastusa|jastusa/webcomic/index.php|javdepot|javmodel|jays-xxx-links|jbvideo|jeanswing|jennysandra|jenuncut|jessicasgalleries|jillkelly|jimslip|jizzonglas" & _
"ses|jk-porn|jlist|jmatehome.html|joey-silvera|jointheporn|jokaroo|jokeprive|jomg|journalduporn|jovencitas-desnudas|joy-of-life.at|joyofspex|joyscape|jp18" & _
"|jrmovies|judgemenude|juegosdiarios|juergenspecht|jugendschutz.net|juicybucks|juicychickenhole|juicygals|jumplink.ru|just18|just8teens|justbegay.de|justin" & _
"esbedroom|justonebite|k2seach|kabolo.urbenalia|kadoebi.co.jp|kaktuz|kama-sutra-kamasutra|kamasutra|kamasutrabeurs.nl|kamasutrapleasures|kamat/kalranga/erot" & _
"ica|kamilla-dee|kansai-deli.net|kaobi|karadavis|karasamateurs|karaslinks|karasxxx|karendreams|karima|karupspc|karupspc|kastlearchives|katrina18|katvixen|k" & _
"awaii/ahs|kaylacam|kayparker.net|kazunoie|kellymadison|kelma.org|kenstwistedmind|keul-dir-ein|key.visualarts.gr.jp|khans|khans|kickassporn|kiev-escort-mo" & _
"dels|kievsex|kikowu|killersecurity|killmyday|killsometime|kingk|kinky.nl|kinkycuties|kinkycuties|kiraeggers|kisskiss.tv|kittenstoyroom|kiyosan.co.jp|klara.nl|" & _
"klixxx|klixxx/webmaster-forums|knullkontakt|koalaswim|kobetai|kokainfabrik.de|konasutra|kondomeriet.no|kontaktsidan|kontex-ww.de|koocash.fr|korean-city|ko" & _
"rny.adultbouncer|kremefresh|kurtadam|kurvelive|kutikomiya|lachaude|lacochonne|ladirectmodels|lady-joanne|lady-sonia|ladyboy-ladyboy/home.html|ladysuspende" & _
"r.co.uk|lamansardadimiele.org|landofvenus|largecash|larrycarlson|lasmejoresescorts.ar|lastgasp|latidosex|latina-asses|latinboys|latinchatnet|laurenafton" & _
"|lawebamateur|laxtana|laylaj|lazykiller|leaf.aquaplus.co.jp|leather-lace|lechecaliente|leed.co.jp|legaction|legalteenies|legalteenies|legsandheels|legs" & _
"world.de|lenok.ru|leo.cz|leroidelacapote|les-stars-nues.biz|lesbiab|lesbian-babes|lesbian-palace|lesbian-porn|lesbian-porno|lesbianadultpics|lesbianfiles" & _
"|lesbiannipples|lesbianpics.ws|lesbianpornmovies|lesbianpussypic|leswing.at|letsmasturbate|lexi.dyndns.info|lezlove|lezlovevideo|lib.isex.ru|libchrist|libe" & _
"ratorshapes|libida|libidex.co.uk|libosan.ch|libraryofmoria|libraryofthumbs/main.html|light.gr.jp|lightspeedcash|likemynudebody|lilbook|lilith-soft|limited" & _
"-audience|lincassa|lingerieatlarge|link-o-rama|link-o-rama|linkfinest.ru|linkforsex|linkfusion|linseysworld|lipstickswingers|liquidgeneration|list.mail|list" & _
"asexy|literotica|littlemidgets|littlethumbs|littlewitch.jp|liveinternet|livejasmin|ljubavni-sastanak|local-swingers.co.uk|locknkeep|lojadoprazer.br|lond" & _
"onfetishscene|lordlucan.b-h-e|losmejoresculos|lost.art.br|lotzadollars|loucodesejo.br|lovablelesbians|lovablelesbians|love-contor.de|love.squares.net/fu" & _
"rin|loveannu|lovechess.nl|lovedreamer|loveho.ai|loveimage.jp|lovelife.pl|lovelot|lovepiececlub|loveplanet|lover-boys.org|lovercash|lovers.ru|loversguide.c" & _
"o.uk|loverslane|loverspackage|loveshop-z.de|lovetoytest|lovettexxx|lovingjoy.co.uk|lovings|ls-university|lsc123|ltvs24|lucasentertainment|luckymojofaqsaltse" & _
"x|luclinks/cflinks.htm|ludovicgoubet|lukeford|lukeisback|lumpofsugar.co.jp|luscious-latinas|lustcumshots|lustlovelatex|lustschmerz|lustundliebe.at|lustylez" & _
"zies|lvg.co.jp|lyricsworld|m-chan.net|m@lomik.com|m4m4sex|ma-queue|machomedia.hu|macrophile|madam.co.il|madonna-av|madonna.gr.jp|madthumbs|maennerseiten.de" & _
"|magicbluepill|maido.ms|mainpean.de|malecelebrities|maledirectory|malespank.net|man.lt|man169|mancheck|mangaweb.it|manicjane|manjam|mannet|manzoku.or.jp|m" & _
"arcelinha.br|marielulingerie.it|marigold.co.jp|marigold.co.jplune|mariposia|marks-links|markwolff|marquis.de|martinshop.se|masajes.ar|massagefree|mastasia" & _
"|master-x|masterlive|masteryoshidino|masturbation-passion|masturbationmenu|masturbationpage|matrimoniale.3xforum.ro|matrixcontent|mattsmodels|matureandy" & _
"oung|maturebabes|matureextreme|matureincest|maturekingdom|matureorgy|matureseduction|maturetouch|maturewomenover40sexyolderladiesthumbs|maw|max.de/erotik" & _
"|maxcatsrealm|maxfisch|maxhardcore|maximum-porn|maximumcash|maxisexy|maxs.se|maybe|mclass.br|mcstories|mea-culpa|media-box.ne.jp|medicaltoys|mega-porn-lin" & _
"ks|megabbs|megahikaye|megapartner|megaporngarden|megapornpics|megaporr|megasex.br|megasexlinks|meilleurdux|mejorbusqueda|melanies-uk-swingers|member.webmas" & _
"terlounge.de|men4men.nl|menoboy|menonthenet|mensniche|mensual|menude|messe-sanoh.co.jp|messyfun|miarrobaforosver.php?id=47939|michelle-marsh|michelle7|m" & _
"idnightowlvideo|miexnoviadesnuda|mightymen|milenacavalli|milf-seeker-search|milkywaychannel|mina.ru|mink.co.jp|minkaxxx|minori.ph|misexshop|misfamosas|mi" & _
"shandjamie|misperritas|missminabbw|missnue|mistressprecious|mixed-wrestling.org|mmbee.net|mobiguru|mobog|modelbondage|modelle-hamburg.de|modelstied|modelsv" & _
"ip.br|moemoe.homeip|mommaspussy|momo-net.ch|momsanaladventure|mondoerotica.net|monstersofcock|mood-pictures|moodyz|moonangel|morango.ig.br|morazzia|morbot" & _
"otal|moreystudio|morkovka|moterys|moustiq|movie69|moviebadgirls|movieerotica|moviegroup.tv|moviemountain|movierevenue|moviesbymail|movixo|mp3music.co.yu|m" & _
"peg4films|mpegheaven|mplstudios|mr-s-leather|mrcrawler|mrpinky|mrs-silk|mrsexe|mrskin|msj-net|muchachitas|muchosjuegosc/Juegos|mundoforos.net|muni.jp|muvc|mu" & _
"y-jovencitas|muybig|my-free-site|my-journal|myadiamond|myadultreviews|mybodyvibes|mycuteteens|mydailyfreeporn|myexgirlfriendz|myfreepaysite|myfreeporn|my" & _
"freesexmovies|myfriendsfeet|myinceststories|mymasturbation|mypleasure|mysticmuse.net|mystique-magazine|myvag|myxxxblog|mzdominica|nachttreff|naitopi|naked" & _
"-action|naked-teen-pictures|nakedhornyteens|nakedloftparty|nakednews|nakedpeppers|nakedsword|nakedvirginteens|nakenprat|nakkidnerds|namethatporno|nana-sexy" & _
"|nanma|napalona.pl|nashli|nastyebony|naturegirls|naturistscans|naughtyallie|naughtybids|naughtycards|naughtychat|naughtyflixxx|naughtynightlife|naughtytai" & _
"ls|naughtywhenwet|necrohiphop|needee|neosexgalleries|neriah|nerve|netarabic|netboys.cz|netdebit.de|netgay.br|netmaniak|netpass.tv|netpond|netverifier|nevalj" & _
"alica|nevest.net|newagerevenue|newbiewebmasters|newgrounds|newwoman|newworldodour.co.uk|nextdoormale|ni.dk/erotik|nice-cast|nice123|nichebucks|nicheds" & _
"ites|nichefreepics|nichemoney|nichepay|nichewealth|nietvoordepoes.nl|nifty.org|night-life.jp|night.jp|nightcharm|nikkinova|nikkyblond|nippleslips|niteflirt|" & _
"nitroplus.co.jp|nitrovideo|nobratv|norskepar|northern-angels.co.uk|northwestwetspot|nosex.ru|nrwerotik|nubiles|nud.ro|nude-bollywood|nude-celebrity-videos|" & _
"nude-in-public|nude-in-public.tv|nudeafrica|nudeangel|nudeblackdancers|nudecards|nudecelebsmagazine|nudepicturegallery|nuderussianamateurgirls|nudeteenfantas" & _
"y|nudiebeach|nudistlog|nudistpicturegallery|nukinavi|nutilla|nvnetwork|nycguys|nylondream|nyt.pl|nyu-nyu|occash|odinplus|odloty.pl|ofun.de|ogloszenia.pornose" & _
"x.pl|ogrish|oh-yess|oldermansex|oldmenfucking|oldspunkers|oldtarts|omarsclub|omen|omilosci.pogodzinach.net|on-sta|on-veut-du-cul|oneg.co.il|onlineanime.or" & _
"g|onlinesexguide|onlinesexshop.ar|only-babes|onlybigtits|onlydudes|onlyfreepornsites|onlymaturemovies|onprobation|openadultdirectoryescorts|openerotik|op" & _
"owiadania-erotyczne.2pl.net|opowiadania-erotyczne.gix.pl|opowiadania-erotyczne.info|opowiadania-erotyczne.net|opowiadania.kolekcja.net|opowiadania.pl|opo" & _
"wiadania.sexmagia.pl|oprano|optime.ru|oral-cumshot|oralattractions|oralcaress|orbgalleries|orbit-soft|orgasmatrix|orgasmatrix.net|orgasmdenial|orgasmicd" & _
"esires|orgazmo.ru|orgyparty|orientalgems.co.uk|orientalsincity|originalboys|orion-grosshandel|orion.de|osaka-lovestory|outlawsporn|outster|owamw|owk|owl-in" & _
"tim.de|ownagevideos|owow|oyeah.cn|pabo.nl|pachi.ac~multi|page3|paingate|paintoy|pajamas.ne.jp|palacemoon|pandora.nusummer|panties|panty-ass|pantyhose-x" & _
".de|pantyhose.la|pantyhoseline|pantyhosemind|pantyhoseplease|paparazziporn|paparazzo.globo|papillose|paradise.no|paraisoprohibido|parejas|parejas.net|pa" & _
"rejasliberales|paris-hilton-sex|parisvoyeur|partie-privee|partnercash.de|partnerid|pasha.co.uk|passie4women.nl|passionofsweden.se|passionparties|passionsh" & _
"op|passix|patches.net/index.html|patratelurosu|patratelurosu.ro|paulmarkham|pavelphoto|paycounter|paydir|paypornlist.net|payserve|pazintysxxx|peachprince" & _
"ss|pecash|peekshows|peepholecam|pegasus24.de|peitsche.de|penilefitness|penisful|penthouse|perfect10|perfectgirls|perfectgirls|perfectgonzo|persiankitty|" & _
"persiankitty|persiankitty|personalsareus|pervers.cz|pervertpictures|pervscan|petardas|peternorth|peterpaulxxx|petpound|pg-versand.de|pharaon.biz|pheromone." & _
"de|phoenix-c.or.jpbluegale|phoenix411.net|phonesexcentral|photo-personals.co.uk|photoclubs|photoconfessions|photogirls.net|photography-online.de|photora" & _
"ma.nl|photos-gratuites.biz|photosight|pianetaescort|pichunter|picpost|picsurfer|pictures-of-nude-teens|pierresilber|pileupbabyart|pimentrose.biz|pimp.br|" & _
"pimpcafe|pimpfreepics|pimpfreevids|pimpprofits|pinkflamingo|pinkhue|pinkpress.pl|pinkpussyporn|pinksickyteens|pinkvisual|pinkworld|pipicik|pixandvideo|pixi" & _
"es-place|pixworld|pizdarije|pjadj|placersecreto|planet-liebe.de|planetafamosas|planetanita|planetfakes|platinum-plus-escorts|platinumbucks|platinumxpictur" & _
"es|platynum.ar|playboy|playboy|playboy|playboy.br|playboy.de|playboy.nl|playfulswingers|playgirl|playm.co.jp|playpig|playtime411|pleasingcams|pleasuremen" & _
"ow|pluginteractive|podrywacze.pl|polish-teens|polish-teens|polohy.cz|poppen.de|poppnett.de|popularbabes|pormas|porn|porn-cartoons|porn-pictures-central|p" & _
"orn-toplist|porn-videos-sex-movies|porn101|porn365|porn4me|pornaccess|pornace|pornasians|porndr|porneskimo|pornfile|porngata|pornhentai|pornhideout|pornh" & _
"itz|pornholio.net|pornhome|pornliving|pornno|porno-et-gratuit|porno-gate|porno-pics-free|porno.dk|porno.fluctuat|porno.nl|pornoarkivet|pornochile.cl|porn" & _
"ofilmer.net|pornojunkies|pornolia.pl|pornomagazin.hu/image.php|pornopushers|pornoromania|pornotienda|pornotopia|pornowebmaster.net|pornporno|pornstar-bi" & _
"tches|pornstarangels|pornstarbucks|pornstargarden|pornstars-revue|pornstarscans|pornstarteenies|pornstories|pornteam|porntownusa|pornvalleynews|pornvideo" & _
"files|pornwebring|portaildusexe|portalperereca.br|portkey.org|portugalsexy|postadult|powershotz|praline.de|prds.net|preggopoontang|premium-sex-links|pr" & _
"ettynudes.sk|prettypix|priape|princessclub.dk|private|privatportal.sk|privewebcam.nl|proadultoutsourcing|product.co.jp|profesioniste|profitadult|project" & _
"-navel|project-xxx|project-xxx|projectvoyeur|protgp|prowlerdirect.co.uk|prvt|publicflash|publicsluts|puccer.uw.hu|pucchigal|puckerup|puckys|pukka.net/s" & _
"notsykims|pukka.net/snotsykims/temple|pulltop|pump-room|pumpedass|punterlink.co.uk|punternet|puntingworld|puntinipuntini.it|pupsik|purelovers|purescans" & _
"|pureteenx|purpleglitter|purplepussy.net|pussy|pussy-pics-pussy-pics|pussycash|pussycatdolls|pussydenied|pussyfootgirls|pussygirls|pussygirls|pussyland|pu" & _
"ssypinata|pussytrap|puszczalskie.pl|putascaseiras|px24|q-a-f.net|qqgirls/bbs/1.htm|qualityamateurpaysites|qualitycontrol.cc|qualityteens|queerbites|r-e-d" & _
".jp|ra-sen.net|rabbitfinder|rabbitsreviews|radvideo|raincoatreviews|rami-productions|ranchocarne|randevu.pl|randki.sex-zone.pl|rapport.dk|raspberry.cc|ra" & _
"tedhot|rateme.km.ru|ratemycameltoe|ratemyknockers|ratemymelons|ratemypix|ratemyrack|rateourgirls|ratexpics|ravishingindians|rawsexvideos|rbeditions|real-b" & _
"ucks|realcamgirls.net|realdoll|realdollpics|realincestvideos|realindianbabes|realityskin|realpornclub|realslutsex|realspankings|realvideochat|realxworld|re" & _
"bel-poker|redasses|redhead-gallery|redhotlesbians|redhotmovie|redhotmovie|redhotpie.au|redparaellas/kamasutra|redpersonals|reds-realm.net|redzone.hu|reka" & _
".pl|relatos.marquezebuscador.html|relatoseroticos.br|relazionisociali.ch|renderotica|rentboy|resimler.cc|restrainedelegance|retnuh|retroraunch|revebebe.fre" & _
"e.fr|reviews.monicaweb.net|revsharehosting|reyko|rgsex|ribbon.to|ricefever|richards-realm|richardsrealm|rightabouthere|rigolus|rincontranny|ripecherries|" & _
"ritter11.de|ro-swingers|roadsexe|robandjill|robbiehaf|robinshouse|roccosiffredi|roccosiffredi.it|rockbottomcontent|rockyspornpalace|rockyspornpalace|rogre" & _
"views|roja|ronharris|roomservice2000|ropexpert|rosa-rossa|rotelaterne.de|rotlicht-mv.de|rotlichtadresse.de|rotlichtmodelle.de|rotten|rubberist.net|rubias" & _
"19|rudejam|rueducharme|rune.jp|rusactors|rusadult|rusawm|russian-voyeur|russiannet|russianwomenescorts|ruthiesclub|s-pltn|s1s1s1|sacramentozone|sadomaso-cha" & _
"t.de|sadoslaves|safeboy.net|sally.cz|samarelart|sammy4u|samoseks|sandysfantasies|sandyssuperstars|sapphicerotica|sapphicerotica|sapphicjoy|sapphicmovies|" & _
"sapphireplace|sarahmercury|sat-erotik.de|saucylondon|saudek|savesmartdvd|sawanthai|say.fr|scanlover|schambereich.de|schnaggle|schwanzvergleich.de|scor.dk|" & _
"scoreland|searchgals|secretfriends|sediva|seductiongirls.net|seelai|seenudity|seeteentits|seex.pl|seiren.br|seka|sekrecik.pl|seks-hikaye|seks-partner|seksitr" & _
"effit.fi|sekspartner|senkys|sensibleerection|sensualdownunder|sensualvenus|serbiancafe.ws|serious-coin|seriousmistresses|seska|sevac|sex-hot-sites|sex-leip" & _
"zig.de|sex-lexis|sex-library|sex-movie-gallery|sex-porn-xxx|sex-porno-pics|sex-project|sex-randka|sex-shop.es|sex-shoptr|sex-slaves|sex-techniques-and-po" & _
"sitions|sex-town.info|sex-videos-sex-videos|sex-x.co.il|sex-xxx-sex|sex.atlas.cz|sex.gery.pl|sex.hr|sex.o2.pl|sex.pl|sex713|sexarbeiterinnen|sexart.ru|sexat" & _
"las.pl|sexaz.ro|sexbest.pl|sexblo.gs|sexbomba|sexbook.ru|sexbysex|sexcafe.pl|sexcams4free|sexcentrala|sexcounter|sexdate.no|sexdating.dk|sexdating.no|sexd" & _
"iscounters|sexdreams.br|sexe-gratuit-f.org|sexe-stars|sexe.fluctuatblog|sexe.re|sexe18|sexedenfer|sexegaulois|sexemateur|sexemefree|sexentertain|sexforums|" & _
"sexgirls.dk|sexherald|sexhikayeleri|sexhistorier.dk|sexi|sexibe|sexinart.net|sexindex.co.il|sexindex.cz|sexindia|sexinnz.co.nz|sexit.pl|sexjunky|sexkey|sex" & _
"korea.net|sexlib|sexlist|sexlnx|sexmagia.pl|sexmaxx|sexmellowness|sexmellowness|sexmission.cz|sexmix.pl|sexmuseum|sexnews.ch|sexnoveller.dk|sexo-patas.ar" & _
"|sexo.mx|sexo.uol.br/sexoadulto|sexoafull|sexobcn|sexobr.br|sexoforte|sexofree.org|sexogay.nu|sexogratisvoyeur|sexoholik.pl|sexojovem|sexojovengratis|sexo" & _
"le|sexolique|sexologia.net|sexomacho|sexonearth|sexorchard|sexosintabues|sexoverzicht.nl|sexovida/educacion/index.htm|sexoyentretenimiento|sexoyfamosas|sexo" & _
"ynenas|sexpaladium|sexparduotuve.lt|sexpeach|sexpicks|sexplanet.ro|sexplaneta.pl|sexpo.au|sexpornmovies|sexsearch|sexsearchtgp|sexshop-romantic.ro|sexsho" & _
"p-venize.de|sexshop.mx|sexshop365.co.uk|sexshopsuche.de|sexstoriespost|sextant.cz|sextoon|sextop.lt|sextoplist|sextopmodel.br|sextoysex|sextoysexsex/start/" & _
"sex.html|sextracker|sextutor|sexualhealth|sexuality.about|sexuality.org|sexualpositionsfree|sexuncensored/index.html|sexverhalen|sexvertex/|sexvideo.ru|s" & _
"exvideofiles|sexwizja|sexwork|sexx.ru|sexx4sale|sexxxyadult|sexxxynikki|sexxyeyes|sexxyshop.br|sexy-amateurs-women|sexy-babes|sexy-girls4free.de|sexy-maya" & _
"|sexy-parade|sexy.lagitane|sexyads|sexyavenue|sexybabespics|sexybition.net|sexycaracas|sexycharlas|sexyclube.uol.br|sexycouple|sexycuentos|sexydreams.ru|s" & _
"exyescortads|sexyindependentescorts|sexyjobs|sexyloo|sexylosers|sexyme.ro|sexymisslizz|sexyshoes|sexysoutherners|sexyteensandy|sexytoonsfr.free.fr|sexytop" & _
"100|sexytout|sexyweb.cz|sexyyoungwives|sexzool|seznamka.adult.cz|sfredbook|sh-womenstore|shadowlane|shallvtalk|shaved-pussy|shemale-ecstasy|shemalepayperv" & _
"iew|shemalepornstar|shemalesitereview|shemalestrokers|shemalesxxx|shespot.nl|shibuya-sbc|shinoda-av|shokushu|shooshtime|shop.adultshop.au|shop.erotikknett" & _
".no|shop.gay.ru|shop.sex4free.co.il|shoperotic.ro|shoptop.ru|shoujoai|showguys|showmeporn|showtimefilm|siberpartner|siccash|side6.dk|sihteeriopisto|silkte" & _
"ens|silkys.jp|silvercash|silveris|sima.spb.ru|simonscans|simpatikus|simplesex|simslice|sindbadbookmarks|sinfulmail|sinfulsexxx|singles-index|sirrodney|sis" & _
"syschool|siteg.br|sitiospornograficos|skintwo|slashdong.org|slasheaven|slavefarm|slaveregister|sloveniasex|slutclit|slutnudes|sluttysammi|sm-studio-delux" & _
"e.de|smaq|smartmovies|smil-norge.no|smilingpussylinks|smokesigs|smoking-bitch|smokingcelebs|smokingsides|smokva|smut-hut|smut4you|smutcave|smutconfidenti" & _
"al|smutgremlins|smutjunkies|smutnetwork|smutstars|smygis|snakesworld|snuffx|snygga-brudar|soap-f|soap-land|socalfinestescorts|societysm|sociolotron.amerab" & _
"yte|sockenmaedchen.de|sockstars.co.uk|sodomcity|sofazao.br|soft-tits|softpal.co.jp|softpal.co.jp/unisonshift|sohbetsohbet|soloevas|somethingpositive|som" & _
"ethingsexyplanet|soniadane|sorasguide|sororityprincess|sororityslutcams|southern-charms|soytuyo|sp-janis|sp1efreeloaders|spacash|spalumi|spanked-girls|sp" & _
"ankingblog|spankinginternet|spankingonline|spankthis|spearmintrhino|speedmonkey.net|spewie|spicegirlslondonescorts|spicetv|spicygear|spicypussy|spieglergi" & _
"rls|spiritworks-arttop100|splashsmoke|sponsorslist|spookycash|spookylinks|sportyoneservlets/firebolt|spread4u|springbreakfuckadventures|sptrans.blogspot" & _
"|spulp|spunkbucks|spunker|spunkpass|squirt.org|squirters.tv|stagshop|starpin.de|stars-of-porn|starshiptitus|startrans.org|stats.x-traceur|statsremote|steam" & _
"y-teens|steamypussys|sterwa.ru|stevedietgoedde|stileproject|stocking-mania|store.playboy|stories-archive|strafbuch.de|straighthunkymen|strapon|straponchic" & _
"ks|strichweb|strictwomen|stripclublist|strippeddaily|stripperweb|strokejobs|strumpfhose.net|strumpfhosegalerie|studio-ego.co.jp|stulchik|suaveswing.br|sub" & _
"dom|sublimedirectory|submissivesissy|suburbansluts|sugarbank|sugardvd|sugarmaddy|sugasm|suicidegirls|sultans-porn|summer-cummings-archive|sunheart-s|sunny" & _
"dollars|sunnyleone|sunupmedia|super-poker|superclix.de|superheroinecentral|supermegatopia|superstories.net|susanin|susiebright.blogs|susukino-h|suweet|suze" & _
"|swankmag|swapperads.net|swappernet|sweatermeat|sweden.xmeup|swedishcrutch|sweet-sin.de|sweetchastity|sweetcuties|sweetebony|sweetgames.narod.ru|sweetgir" & _
"ls|sweetofferings|sweetpix.net|sweetstephanie|sweetsusie19|sweetvanessa|swinger-live.de|swinger-personals.co.uk|swingerclub.ru|swingerclubnc.de|swingercl" & _
"ubs|swingerklub.de|swingers.co.uk|swingers.ru|swingersboard|swingersmexico.mx|swingersnederland.nl|swingersportugal|swingfreunde.de|swingingclub.ro|swing" & _
"ingheaven.co.uk|swinglifestyle|swingular|swissbeach|sxvideoindex.html|sybian|syren|taboostories|tabu.sk|tabutoys|tacosaltos|tactics.ne.jp|taiwan-adultboard" & _
"2/1.htm|taiwankissboard2/1.htm|taiwanwet|taiwanwet100av|takeninhand|talkingporn|talksugar|tallulahs|tameikegoro.jp|taned|tangotime|tapety.zw.pl|taratainton|" & _
"target-escort.de|targetescorts|taschen|tastefulwhore|tasty-teens|tattoo.by|tattooscout.de|tauchsieder.de|tbonne|teasingpussy|teatime.ne.jp|teck.co.jp|teck.co.jp" & _
"/gj|teck.co.jpsqueez|teck.co.jptruth|teen-clips|teenagetaboo|teendreamer|teendreams|teenfix|teenfuckin|teenhosts|teeniefiles|teenievideo|teenkelly|teenmafi" & _
"a|teenpearls|teenpixs|teenpussythumbnail|teenpussyweb|teens18-19|teenscent|teensex|teensgarden|teensinsatin|teensteam|teensteam|teenstreets|teenx|teenz.to|t" & _
"elevisionx.co.uk|temptationsdirect.co.uk|terababes|terapatrick|terra.br/sexo|terra.br/thegirl|tetasx|tetu|teufelchenone.de|tgp.89|tgplibrarylibrary.html|tha" & _
"ichix|thaigirls|thaigirls|thatmall|the-clitoris|the-hot-spot|the-lesbian-sex|the-penis|theadult-zone.co.uk|thebestofhairy|thebestporn|thebigvagina|thecun|" & _
"theeroticreview|thefloatingworld|thehardcoresource|thehun|thejimmy|thelbb.co.uk|themodelsclub.co.uk|theotherboard|thepaysitereview|thephoenixforum|thepin" & _
"upfiles|thepornhost|thepornsurfers|theredcherry|theredzone|therionweb.de|thesassykitten|thespankingcorner|thespankingnews|thetemple.cc|thevalkyrie|thinkre" & _
"el|thisislive|threecontext.se|threepillows|threesomeporn|thumblogger|thumbnailseries|thumbnow|thumbsy|tickleberry.co.uk|tickletheater|tightflower|tightte" & _
"engirls|timekiller|tinkle.co.jp|tinynibbles|titsfarm|titspost|tjbooty|tlavideo|todoelsexo|todomasajes.ar|tokyo-harem|tokyo-komadam.jp|tokyo-venus.jp|tokyo" & _
"porn|tommyedwards|tommys-bookmarks|tomoffinlandfoundation.org|tomsnewbiebooster|tomsthumbs|tonsofvideos|tony.pl|tonyscastingcouch|too-blue|top-adulte|to" & _
"p.one.ru|top.sexmagia.pl|top100.ramblertop100|topbucks|topdatingtips|topfind.de|topmiss|topsites.br/top69|torte-net.hu|torturegarden|torzurlust|total-slut" & _
"s|totallysexy|totallyteri|touchesexy.blogs|touchyourmonkey|toyslove|toyssexshop|toysstyle|tpe/~altarboy|trafficcash|trampitas|tramps.ar|trampsescorts.ar|t" & _
"ransformation.co.uk|transsexual-escorts|trapezeclub|travelsexguide.tv|treffpunkte.de|tricams|troothsayer|tropicheat|truecash|truedirtystories|trueincest|t" & _
"ruersex|truly18|tt1069|tuguiaservicios.ar|turanga-pages|turkish-couple|turkish-delights|tuscl|tv69|tw77/bbs/1.html|typemoon|typemoon.org|ugas|ugas|uglyworm|" & _
"uh-oh|uk-eros|uk-flashers.net|uk-swingers|ukbelles.co.uk|ukglamourbabes|ulitka.ru|ultimate-celebs|ultimatefirej|ultra-pornstars|ultracams|ume.gr.jp|uncens" & _
"oredpics|uncutdvds.au|underft|underwear4men|universdugratuit|unlulernet|upayperview|upoznavanje|upscaleescorts.net|urentdvds|us.vclartvcl|usedmagazines|uuu.p" & _
"l|v.webringhub|v3.twistedcash|vaginalcumshots|valentinesoflondon|validate|vallejo.ural.net|vanessadelrio|vanile.lt|vassilia.net|vcanadu.ru|vcx|velvetkick.n" & _
"et|velvetmag|venus-berlin|venus.dti.ne.jp~nekoneko|verkehrsinsel|verrry|very-koi.net|veryhairywhores|viceland|vickrock|videocatwalk|videoextacy|videosdeluxe|" & _
"videosdesexe|videosexo.org|videosgratis|videosz|vidlover|vidsatomix|vidshop|viendosexo|vintage-erotica-forum|vipdama.ru|vipxxxarea|virexy-porn|virgula.br/" & _
"virgulagirl|virtuagirl2|virtualfem|virtualsexgameindex.html|virtualsexy.br|visit-x|vitamin-soft|vitamineh|vitominas|viviane212.blogspot|vividcash|vividsexv" & _
"ideo|vixenblogs|vixine|vodkaescort|voffka|voilesdenuit|voissa|vosfemmes|voyeurbrazil|voyeurweb|voymaster.adultbouncer|vpcx|vreausatefut|vulgarsluts|vulvavel" & _
"vet.org|vyhledej|waffle1999|want2cum|wantedlist|wartenbergwheel|wasteland|watchingthewife|watchpornflicks|watchten|wb270|web-giga|web-paiement|web.gay" & _
".ru|webcam-index|webfric|webgraffiti.it|webmastercentral|webmasterfriendly|webmasterland|webmasterlinkup/index.php|webmasters.asiamoviepass|webmasters.sex" & _
"tracker|webmastervault|weboverdrive|webpornlinks|webporns|webringhub?sid=&amp;ring=escorts4you&amp;id=&amp;list|websingles.at|webvirgins|webxfrance.org|w" & _
"ebxmasters|webyoung|weekend.hk|wegcash|weirdandsexy|welcomed|wellness-versandhandel.de|welovefreeporn|wenera.pl|wenera.pl|westcoastgangbangs|westhollywoodvideo|west" & _
"vision.afrox.net|westwardbound|wet-cumshots|wet123|wetcircle|wetjessy|wetlook|wewantfun.co.uk|whale-tail|whippedass|wholesale-sex-toys.co.uk|wickedtempta" & _
"tions|wickedweasel|wiesniaczki.pl|wifelovers|wifesharingclub|wifeysworld|wildfree|wildside.jp|williamhiggins|windmill.suki.gr.jp|windmoonland|windowgirl|w" & _
"innie-cooper|women-spanking-men|womendominatingmen|world-sex-news|world-sex-records|worldclassplaymates|worldsex|worldsexarchives|worldsexguide|worldsexg" & _
"uide.org|worldskins|wowasian|wowefa/|wowtgp|writingsofleviticus.thekinkyserver|wtfpeople|www.black-xxx-porno|www2.uol.br/garotasdooutdoor|www2.uol.brtrip|ww" & _
"wixxxhq|wwwomasturbarse|wwwpics|wylde|wyldesites|x-check.de|x-dvd.ru|x-incest|x-lesbijki.pl|x-naked|x-toys.nl|x-tra.de|x.sendell|x3guide|xandria|xaviersit" & _
"e|xbdsm.sk|xbiz|xbuster|xclub.ro|xfilm.cz|xfind.de|xjuggler.de|xmeup|xnationsindex.php|xnxx|xonair|xoxo.cz/ester-ladova|xpages|xpays|xpiria|xploitedcinema|" & _
"xponsor|xrentdvd|xs2sex|xsecrets|xsexxx|xtreme-hardcore-sex|xtwinks|xuse.co.jp|xxltv.fr|xxx-archives|xxx-fetish-free-sex-pics|xxx-nude-girls|xxx-porn-hardco" & _
"re|xxx-sex-pussy|xxx-teen-pictures|xxx69|xxxaffair|xxxanal|xxxarabsex|xxxcash|xxxcontentdirect|xxxcumcash|xxxcumpics|xxxeuropean|xxxfilm.ru|xxxhardcoreteenp" & _
"orn|xxxhardrive|xxxhostit|xxxinterracialpictures|xxxlesbianpictures|xxxmediagroup|xxxmoviereview|xxxmovies4free|xxxnovices|xxxpandaxxx/panda1.html" & _
"|xxxpass4u|xxxphoto|xxxpornjobs|xxxpornpages|xxxpower|xxxpresstoys|xxxspacegirls.us|xxxteens4free|xxxteens4free|xxxtreams|xxxwarehouse|xxxwebhosting|xxxw" & _
"mv|xxxwmv|y-eso|y-gp|y-tokubetu|yaca.yandex|yakbeni|yakcash|yaoikalos.webcindario|yatrou|yerliporno|ynot|yoasobi.co.jp|yoasobitai|yobaparis/index.php|yo" & _
"ngpin.net|yoniversum.nl|yonkis|youho|youneedfreeporn|young-filipina|youngmalestars|youngnympho|youngporn|youngsmoothies|youngteens4free|yourbrain|yourc" & _
"hoice.co.uk|yourpaysite|yovacollection|ysexogay|yu-estrada|yukai-life.co.jp|yumemiruotome|yumyumcum|yuprice|yurmag|yuryodeli|yusex|yuzuki-club|zafrkancije." & _
"co.yu|zappingclub|zastavkin|zbiornik|zbone|zero.product.co.jp|zeus.ch|zevce|zipcontent|zipgayfilm.deluxepass|znane.pl|zodcaps|zoliboy|zooass|zoolinks|zorri" & _
"tas|zpovednice.cz|zyx-game.co.jp|xxx|tbhostedgalleries|bodek-teens"
''' <summary>
''' config and config2 are two separate instances, both created at module initialisation. A setting
''' changed through one is not visible through the other, so callers must agree on which instance
''' they read and which they write.
''' </summary>
Public config As New Configuration.configration
''' <summary>
''' Both instances are built during the module's shared initialisation, the first time any GlobarVar
''' member is touched. If the configration constructor throws, that first access fails with
''' TypeInitializationException. Every later access to any member of this module then fails the same
''' way for the rest of the process, including the lists and counters that have nothing to do with
''' configuration.
''' </summary>
Public config2 As New Configuration.configration
''' <summary>
''' VB array declarations give the upper bound, not the length. counts(3) therefore has four
''' elements, indexes 0 to 3, all starting at 0. counts(4) throws IndexOutOfRangeException.
''' </summary>
Public counts(3) As Integer
''' <summary>
''' The default scan root ends in a backslash, so joining it with a folder name gives a valid path.
''' For example, "c:\" &amp; "Users" gives "c:\Users". A value assigned here without the trailing
''' backslash would need one added before joining, or Path.Combine used instead.
''' </summary>
Public path As String = "c:\"
''' <summary>
''' history_list and history_list_text are Nothing until assigned. Unlike the lists above, they need
''' a New or an assignment before Add or Count.
''' </summary>
Public history_list As ArrayList
''' <summary>
''' history_list and history_list_text are separate references. If code assigns the same ArrayList
''' to both, an Add through either name shows up through the other, and Clear on one empties both.
''' Giving each its own New ArrayList keeps their contents apart.
''' </summary>
Public history_list_text As ArrayList
''' <summary>
''' No wrapper instance is created here, so urlHistory is Nothing until some caller constructs and
''' assigns one. Any history read before that throws NullReferenceException.
''' </summary>
Public urlHistory As UrlHistoryLibrary.UrlHistoryWrapperClass
''' <summary>
''' time is a String and is Nothing until set. Anything that parses or compares it depends on the
''' format chosen by the code that writes it.
''' </summary>
Public time As String
End Module
