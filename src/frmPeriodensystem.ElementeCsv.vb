' Writes a fixed table of chemical element data to a file named Elemente.csv beside the
' application, replacing any earlier copy. The single method opens one StreamWriter, writes a
' header row and then one row per atomic number from 1 to 118 in ascending order, and closes the
' file when its Using block ends. Every row holds 27 fields separated by "|". Commas cannot serve
' as the separator because many values contain decimal commas. Nothing is read back here, so
' whatever parses the file depends on this exact column order and on the text conventions of the
' values.
Imports System.IO

Partial Public Class frmPeriodensystem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Erstellt die Datei "Elemente.csv" NEU.
    ''' </summary>
    Private Sub ElementeCsvNeuErstellen()
        ' The path joins the executable's directory with a backslash and the fixed file name, so
        ' the file always lands next to the program rather than in the current working directory.
        ' If that folder is not writable, the StreamWriter constructor throws. Nothing here
        ' catches the exception, so it reaches the caller.
        Dim strZielDatei As String = My.Application.Info.DirectoryPath & "\Elemente.csv"
        ' This StreamWriter constructor creates the file or truncates an existing one, so each
        ' call rebuilds the table from scratch instead of appending. Text is encoded as UTF-8, so
        ' umlauts such as ö and Ä are stored as multi-byte sequences. The Using block flushes and
        ' closes the file even if a write throws, leaving only the rows written so far.
        Using StreamWriterDatei As New StreamWriter(strZielDatei)
            ' The header fixes the 27 column positions that every data row follows. The fields
            ' are: atomic number, symbol, relative mass, valence, atomic radius, ionic radius,
            ' ionic charge and proton count. Next come the seven shell columns K to Q, then
            ' melting point, boiling point, density, solubility, two name columns (the second
            ' headed Nme2), year, discoverer, country, state of matter, appearance and mass share.
            StreamWriterDatei.WriteLine("OZ|Symbol|rel. Atommasse|Wertigkeit|Atomradius|Ionenradius|Ionenladung|Protonenzahl|K|L|M|N|O|P|Q|Schmelztemperatur|Siedetemperatur|Dichte|Löslichkeit|Name1|Nme2|Jahr|Entdecker|Land|Aggregatzustand|Aussehen|Masseanteil")
            ' Empty fields are written as adjacent pipes: "I||0,154" leaves the atomic radius
            ' blank. After K=1, six more pipes leave L through Q empty, so the row still has 27
            ' fields. The shell electrons sum to the atomic number, here just 1.
            StreamWriterDatei.WriteLine("1|H|1,008|I||0,154|(-1)|1|1|||||||-259,3|-252,8|0,089 g/l||Wasserstoff|Hydrogen|1768|Cavendish|England|gasförmig|farbloses Gas|0,15 %")
            ' Several values in this row have a space after the decimal comma, as in "4, 003".
            ' These are stored exactly as typed, so they do not match the "1,008" style textually.
            ' The valence column holds the letter O here.
            StreamWriterDatei.WriteLine("2|He|4, 003|O|0, 08|||2|2|||||||-272, 1|-268, 9|0, 178 g/l||Helium|Helium|1895|Ramsay/Cleve|Schottland/Schweden|gasförmig|farbloses Gas|0, 004 ppm")
            ' From here the shells fill in turn: K=2 and L=1 add up to atomic number 3, and M
            ' through Q are left empty.
            StreamWriterDatei.WriteLine("3|Li|6,94|I|0,156|0,078|(+1)|3|2|1||||||180,5|1317|0,53||Lithium|Lithium|1817|Arfvedson|Schweden|fest|silbrig weiß/grau|60 ppm")
            StreamWriterDatei.WriteLine("4|Be|9, 01|II|0, 105|0, 034|(+2)|4|2|2||||||1287|2969|1,848||Beryllium|Beryllium|1797|Vauquelin|Frankreich|fest|weiß-grau metallisch|5,3 ppm")
            StreamWriterDatei.WriteLine("5|B|10,81|III|0,085|0,02|(+3)|5|2|3||||||2300|2550|2,46||Bor|Boron|1808|Davy/Gay-Lussac|England/Frankreich|fest|schwarz|16 ppm")
            ' Numeric-looking columns can hold free text. The density combines two forms, "G: 2,26
            ' / D: 3,51". The solubility column carries the legend for those letters. The year is
            ' "5000 v. Chr.", so the year column cannot be read as an integer for every row.
            StreamWriterDatei.WriteLine("6|C|12, 01|IV|0, 070|0, 015|(+4)|6|2|4||||||3540|4347|G: 2,26 / D: 3,51|G = Graphit, D = Diamant|Kohlenstoff|Carbon|5000 v. Chr.|unbekannt|unbekannt|fest|schwarz (G), farblos (D)|0,087 %")
            StreamWriterDatei.WriteLine("7|N|14,007|III, IV|0,065|0,011|(+5)|7|2|5||||||-210,1|-195,8|1,251 g/l||Stickstoff|Nitrogen|1772|Rutherford|Schottland|gasförmig|farbloses Gas|0,03 %")
            StreamWriterDatei.WriteLine("8|O|15, 999|II|0, 060|0, 014|(+2)|8|2|6||||||-218,3|-183|1,429 g/l||Sauerstoff|Oxygen|1774|Priestley/Scheele|England/Schweden|gasförmig|farbloses Gas|49,4 %")
            StreamWriterDatei.WriteLine("9|F|18,998|I|0,05|0,0133|(-1)|9|2|7||||||-219,62|-188|1,696 g/l||Fluor|Fluorine|1886|Moissan|Frankreich|gasförmig|blasses, gelbliches Gas|0,028 %")
            StreamWriterDatei.WriteLine("10|Ne|20, 18|O|0, 058|||10|2|8||||||-248, 59|-245, 98|0, 9 g/l||Neon|Neon|1898|Ramsay/Travers|England|gasförmig|farbloses Gas|0, 005 ppm")
            ' The M shell starts here: 2+8+1 gives atomic number 11.
            StreamWriterDatei.WriteLine("11|Na|22, 99|I|0, 180|0, 098|(+1)|11|2|8|1|||||97,72|890|0,968||Natrium|Sodium|1807|Davy|England|fest|silbrig weiß|2,64 %")
            StreamWriterDatei.WriteLine("12|Mg|24,30|II|0,150|0,078|(+2)|12|2|8|2|||||650|1110|1,738||Magnesium|Magnesium|1755|Black|Schottland|fest|silbrig weiß|1,94 %")
            StreamWriterDatei.WriteLine("13|Al|26, 98|III|0, 125|0, 050|(+3)|13|2|8|3|||||660,2|2470|2,70||Aluminium|Aluminium|1825|Oersted|Dänemark|fest|silbrig|7,57 %")
            StreamWriterDatei.WriteLine("14|Si|28,09|IV|0,110|0,039|(+4)|14|2|8|4|||||1410|3260|2,336||Silicium|Silicon|1824|Berzelius|Schweden|fest||25,8 %")
            ' Values may carry a qualifier in parentheses, as in "44,2 (weiß)". The appearance
            ' field here ends with a trailing space before the next pipe.
            StreamWriterDatei.WriteLine("15|P|30, 97|III, V|0, 100|0, 034|(+5)|15|2|8|5|||||44,2 (weiß)|280 (weiß)|1,83 (weiß)||Phosphor|Phosphorus|1669|Brandt|Deutschland|fest|weiß-beige, dunkelrot, schwarz |0,09 %")
            StreamWriterDatei.WriteLine("16|S|32,06|II, VI|0,100|0,029|(+6)|16|2|8|6|||||115,21|445|2,07||Schwefel|Sulfur|5000 v. Chr.|unbekannt|unbekannt|fest|gelb|0,048 %")
            ' The atomic radius is empty while the solubility column, blank in most rows, holds a
            ' bare number.
            StreamWriterDatei.WriteLine("17|Cl|35, 45|I, VII||0, 100|(-1)|17|2|8|7|||||-101,5|-34,6|3,215 g/l|1,85|Chlor|Chlorine|1774|Scheele|Schweden|gasförmig|gelblich-grün|0,19 %")
            ' The valence is the digit 0, whereas the helium and neon rows carry the letter O, so
            ' a string comparison treats the two as different values.
            StreamWriterDatei.WriteLine("18|Ar|39,95|0|0,106|||18|2|8|8|||||-189,3|-186|1,784 g/l||Argon|Argon|1894|Ramsay/Rayleigh|Schottland|gasförmig|farbloses Gas|3,6 ppm")
            ' The N shell begins: 2+8+8+1 = 19.
            StreamWriterDatei.WriteLine("19|K|39, 098|I|0, 203|0, 133|(+1)|19|2|8|8|1||||63,38|774|0,856||Kalium|Potassium|1807|Davy|England|fest|silbrig weiß|2,41 %")
            StreamWriterDatei.WriteLine("20|Ca|40,078|II|0,180|0,106|(+2)|20|2|8|8|2||||842|1487|1,55||Calcium|Calcium|1808|Davy|England|fest|silbrig weiß|3,39 %")
            StreamWriterDatei.WriteLine("21|Sc|44,96|III|0,160|0,081|(+3)|21|2|8|9|2||||1541|2730|2,985||Scandium|Scandium|1879|Nilson|Schweden|fest|silbrig weiß|5,1 ppm")
            StreamWriterDatei.WriteLine("22|Ti|47,867|IV|0,140|0,061|(+2)|22|2|8|10|2||||1668|3260|4,50||Titan|Titanium|1791|Gregor/Klaproth|England|fest|silbrig metallisch|0,41%")
            StreamWriterDatei.WriteLine("23|V|50,94|V|0,135|0,074|(+3)|23|2|8|11|2||||1910|3407|6,11||Vanadium|Vanadium|1801|del Rio|Mexiko|fest|stahlgrau metallisch, bläulich|0,041 %")
            StreamWriterDatei.WriteLine("24|Cr|51,996|III, VI|0,125|0,065|(+3)|24|2|8|12|2||||1907|2482|7,14||Chrom|Chromium|1797|Vauquelin|Frankreich|fest|silbrig metallisch|0,019 %")
            StreamWriterDatei.WriteLine("25|Mn|54,94|II, IV, VII|0,140|0,091|(+2)|25|2|8|13|2||||1246|2100|7,43||Mangan|Manganese|1774|Gahn|Schweden|fest|silbrig metallisch (Stahlweiß)|0,085 %")
            ' The transition-metal rows put the growing count in the M column: 2+8+14+2 = 26.
            StreamWriterDatei.WriteLine("26|Fe|55,85|II, III|0,140|0,076|(+2)|26|2|8|14|2||||1538|3000|7,874||Eisen|Iron|2000 v. Chr.|unbekannt|unbekannt|fest|metallisch glänzend mit gräulichem Farbton|4,7 %")
            StreamWriterDatei.WriteLine("27|Co|58,93|II, III|0,135|0,078|(+2)|27|2|8|15|2||||1495|2900|8,90||Cobalt|Cobalt|1735|Brandt|Schweden|fest|metallisch mit bläulich-gräulichem Farbton|37 ppm")
            StreamWriterDatei.WriteLine("28|Ni|58,69|II|0,135|0,078|(+2)|28|2|8|16|2||||1455|2730|8,908||Nickel|Nickel|1751|Cronstedt|Schweden|fest|glänzend, metallisch, silbrig|0,015 %")
            StreamWriterDatei.WriteLine("29|Cu|63,54|I, II|0,135|0,069|(+2)|29|2|8|18|1||||1084,6|2595|8,92||Kupfer|Copper|5000 v. Chr.|unbekannt|unbekannt|fest|lachsrosa, metallisch|0,01 %")
            StreamWriterDatei.WriteLine("30|Zn|65,38|II|0,135|0,0983|(+2)|30|2|8|18|2||||419,5|907|7,14||Zink|Zinc|2000 v. Chr.|unbekannt|unbekannt|fest|bläulich blassgrau|0,012 %")
            StreamWriterDatei.WriteLine("31|Ga|69,72|III|0,130|0,062|(+3)|31|2|8|18|3||||29,8|2400|5,904||Gallium|Gallium|1875|Lecoq de Boiskaudran|Frankreich|fest|silbrig weiß|14 ppm")
            StreamWriterDatei.WriteLine("32|Ge|72,59|IV|0,125|0,090|(+4)|32|2|8|18|4||||938,3|2830|5,323||Germanium|Germanium|1886|Winkler|Deutschland|fest|gräulich weiß|5,6 ppm")
            ' The boiling-point column holds the word "sublimiert" instead of a temperature. The
            ' density lists two forms with short tags.
            StreamWriterDatei.WriteLine("33|As|74,92|III, V|0,115|0,047|(+5)|33|2|8|18|5||||613|sublimiert|5,72(gr), 1,97(ge)||Arsen|Arsenic|ca. 1250|Magnus|Deutschland|fest|metallisch grau, gelb oder schwarz|5,5 ppm")
            StreamWriterDatei.WriteLine("34|Se|78,971|IV|0,115|0,042|(+6)|34|2|8|18|6||||221|685|4,819 (gr bei25°C)|gr = graues Se|Selen|Selenium|1817|Berzelius|Schweden|fest|grau, glänzend|0,8 ppm")
            StreamWriterDatei.WriteLine("35|Br|79,904|I, V|0,115||(-1)|35|2|8|18|7||||-7,3|58,5|3,12 (bei 300 K)||Brom|Bromine|1826|Balard|Frankreich|flüssig|rotbraun (gas, flüssig), metallisch glänzend (fest)|6,0 ppm")
            ' The mass share uses exponent notation with an ASCII hyphen, "1,9E-5 ppm". Later rows
            ' write the exponent sign with a different minus character.
            StreamWriterDatei.WriteLine("36|Kr|83,789|0|0,116|||36|2|8|18|8||||-157,36|-152|3,7491 (0°C)||Krypton|Krypton|1898|Ramsay/Travers|England|gasförmig|farblos|1,9E-5 ppm")
            StreamWriterDatei.WriteLine("37|Rb|85,47|I|0,235|0,149|(+1)|37|2|8|18|8|1|||39,31|688|1,532||Rubidium|Rubidium|1861|Bunsen/Kirchhoff|Deutschland|fest|silbrig weiß|29 ppm")
            StreamWriterDatei.WriteLine("38|Sr|87,62|II|0,200|0,127|(+2)|38|2|8|18|8|2|||777|1380|2,63||Strontium|Strontium|1790|Crawford|Schottland|fest|silbrig weiß metallisch|0,014 %")
            StreamWriterDatei.WriteLine("39|Y|88,91|III|0,180|0,094|(+3)|39|2|8|18|9|2|||1526|2930|4,472||Yttrium|Yttrium|1794|Gadolin|Finnland|fest|silbrig weiß|26 ppm")
            StreamWriterDatei.WriteLine("40|Zr|91,224|IV|0,155|0,080|(+4)|40|2|8|18|10|2|||1857|4377|6,501||Zirconium|Zirconium|1789|Klaproth|Deutschland|fest|silbrig weiß|0,021 %")
            StreamWriterDatei.WriteLine("41|Nb|92,906|V|0,145|0,070|(+5)|41|2|8|18|12|1|||2477|4744|8,57||Niob|Niobium|1801|Hatchet|England|fest|grau metallisch glänzend|19 ppm")
            StreamWriterDatei.WriteLine("42|Mo|95,95|VI|0,145|0,068|(+4)|42|2|8|18|13|1|||2623|4612|10,28||Molybdän|Molybdenum|1778|Scheele|Schweden|fest|grau metallisch|14 ppm")
            ' The exponent in the mass-share value, "1,2E−15", uses a minus character that is not
            ' the ASCII hyphen. A text search or parse expecting "-" will not match it.
            StreamWriterDatei.WriteLine("43|Tc|98,91|VII|0,135|||43|2|8|18|13|2|||2157|4265|11,5||Technetium|Technetium|1937|Perrier/Segrè|Italien|fest|silbrig grau metallisch|1,2E−15 ppm")
            ' The valence, ionic radius and charge fields are empty. The appearance value is built
            ' by concatenation and starts with a space and a tab character, so it equals other
            ' "silbrig weiß metallisch" values only after whitespace is trimmed.
            StreamWriterDatei.WriteLine("44|Ru|101,07||0,130|||44|2|8|18|15|1|||2334|4150|12,37||Ruthenium|Ruthenium|1844|Claus|Russland|fest| " & vbTab & "silbrig weiß metallisch|0,02 ppm")
            StreamWriterDatei.WriteLine("45|Rh|102,91|II|0,135|0,086|(+2)|45|2|8|18|16|1|||1964|3727|12,38||Rhodium|Rhodium|1803|Wollaston|England|fest|silbrig weiß metallisch|0,001 ppm")
            ' Here 2+8+18+18 = 46 fills through the N shell, so the O field stays empty even
            ' though the next row uses it again.
            StreamWriterDatei.WriteLine("46|Pd|106,4|II|0,140|0,050|(+2)|46|2|8|18|18||||1554,9|2960|11,99||Palladium|Palladium|1803|Wollaston|England|fest|silbrig, weiß, metallisch|0,011 ppm")
            StreamWriterDatei.WriteLine("47|Ag|107,87|I|0,160|0,113|(+1)|47|2|8|18|18|1|||961,78|2210|10,49||Silber|Silver|4000 v. Chr.|unbekannt|unbekannt|fest|weißglänzend, metallisch|0,079 ppm")
            StreamWriterDatei.WriteLine("48|Cd|112,40|II|0,149|0,103|(+2)|48|2|8|18|18|2|||321,07|765|8,65||Cadmium|Cadmium|1817|Stromeier/Hermann|Deutschland|fest|silbrig grau metallisch|0,3 ppm")
            StreamWriterDatei.WriteLine("49|In|114,82|III|0,155|0,081|(+3)|49|2|8|18|18|3|||156,598|2000|7,31||Indium|Indium|1863|Reich/Richter|Deutschland|fest|silbrig glänzend grau|0,1 ppm")
            StreamWriterDatei.WriteLine("50|Sn|118,71|II, IV|0,145|0,080|(+4)|50|2|8|18|18|4|||231,93|2620|7,265 / 5,769||Zinn|Tin|2500 v. Chr.|unbekannt|unbekannt|fest|silbrig glänzend grau|35 ppm")
            StreamWriterDatei.WriteLine("51|Sb|121,76|III, V|0,145|0,062|(+5)|51|2|8|18|18|5|||630,63|1635|6,697||Antimon|Antimony|3000 v. Chr.|unbekannt|unbekannt|fest|silbrig glänzend grau|0,65 ppm")
            StreamWriterDatei.WriteLine("52|Te|127,60|IV|0,140|0,056|(+6)|52|2|8|18|18|6|||449,51|990|6,24||Tellur|Tellurium|1782|v. Reichenstein|Rumänien|fest|silberweiß, metallisch glänzend|0,01 ppm")
            StreamWriterDatei.WriteLine("53|I|126,90|I, V, VII|0,140|0,220|(-1)|53|2|8|18|18|7|||113,7|184|4,94||Iod|Iodine|1811|Courtois|Frankreich|fest|dunkel-violett (gas), grau, glänzend (fest)|0,06 ppm")
            StreamWriterDatei.WriteLine("54|Xe|131,30|0|0,19|||54|2|8|18|18|8|||-111,7|-108|5,8982 g/l (0°C)||Xenon|Xenon|1898|Ramsay/Travers|England|gasförmig|farblos|9E−6 ppm")
            StreamWriterDatei.WriteLine("55|Cs|132,91|I|0,262|0,165|(+1)|55|2|8|18|18|8|1||28,44|690|1,90||Cäsium|Caesium|1860|Kirchhoff/Bunsen|Deutschland|fest|silberweiß glänzend, goldgelb (bei wenig O)|6,5 ppm")
            StreamWriterDatei.WriteLine("56|Ba|137,3|II|0,215|0,143|(+2)|56|2|8|18|18|8|2||727|1637|3,62||Barium|Barium|1808|Davy|England|fest|weiß-grau metallisch|0,026 %")
            StreamWriterDatei.WriteLine("57|La|138,91|III|0,159|0,115|(+3)|57|2|8|18|18|9|2||920|3470|6,17||Lanthan|Lanthanum|1839|Mosander|Schweden|fest|silbrig weiß|17 ppm")
            ' As in the ruthenium row, the appearance value begins with a space and a tab produced
            ' by the vbTab concatenation.
            StreamWriterDatei.WriteLine("58|Ce|140,11|III, IV|0,185|0,111|(+3)|58|2|8|18|19|9|2||795|3470|6,773||Cer|Cerium|1803|v. Hisinger/Berzelius|Deutschland/Schweden|fest| " & vbTab & "silbrig weiß|43 ppm")
            StreamWriterDatei.WriteLine("59|Pr|140,91|III|0,182|0,109|(+3)|59|2|8|18|21|8|2||935|3130|6,475||Praseodym|Praseodymium|1885|v. Welsbach|Östereich|fest|silbrig weiß, gelblicher Farbton|5,2 ppm")
            StreamWriterDatei.WriteLine("60|Nd|144,24|III|0,185|0,108|(+3)|60|2|8|18|22|8|2||1024|3030|7,003||Neodym|Neodymium|1895|v. Welsbach|Österreich|fest|silbrigweiß, gelblicher Farbton|22 ppm")
            StreamWriterDatei.WriteLine("61|Pm|146,9|III|0,185|0,106|(+3)|61|2|8|18|23|8|2||1080|3000|7,2||Promethium|Promethium|1945|Marinsky/Glendenin|USA|fest|metallisch|1,5E−15 ppm")
            ' This is the third row whose appearance value starts with a space and a tab.
            StreamWriterDatei.WriteLine("62|Sm|150,36|III|0,185|0,104|(+3)|62|2|8|18|24|8|2||1072|1900|7,536||Samarium|Samarium|1879|Lecoq de Boisbaudran|Frankreich|fest| " & vbTab & "silbrig weiß|6 ppm")
            StreamWriterDatei.WriteLine("63|Eu|151,96|III|0,185|0,112|(+2)|63|2|8|18|25|8|2||826|1440|5,245||Europium|Europium|1901|Demacay|Frankreich|fest|silbrig weiß|0,099 ppm")
            StreamWriterDatei.WriteLine("64|Gd|157,25|III|0,188|||64|2|8|18|25|9|2||1312|3000|7,886||Gadolinium|Gadolinium|1880|de Marignac|Schweiz|fest|silbrig weiß|5,9 ppm")
            StreamWriterDatei.WriteLine("65|Tb|158,92|III|0,177|0,100|(+3)|65|2|8|18|27|8|2||1356|3123|8,253||Terbium|Terbium|1843|Mosander|Schweden|fest|silbrig weiß|0,85 ppm")
            StreamWriterDatei.WriteLine("66|Dy|162,5|III|0,175|0,099|(+3)|66|2|8|18|28|8|2||1407|2600|8,559||Dysprosium|Dysprosium|1886|Lecoq de Boisbaudran|Frankreich|fest|silbrig weiß|4,3 ppm")
            StreamWriterDatei.WriteLine("67|Ho|164,93|III|0,175|0,097|(+3)|67|2|8|18|29|8|2||1461|2600|8,78||Holmium|Holmium|1878|Soret|Schweiz|fest|silbrig weiß|1,1 ppm")
            StreamWriterDatei.WriteLine("68|Er|167,26|III|0,175|0,096|(+3)|68|2|8|18|30|8|2||1529|2900|9,045||Erbium|Erbium|1842|Mosander|Schweden|fest|silbrig weiß|2,3 ppm")
            StreamWriterDatei.WriteLine("69|Tm|168,93|III|0,175|0,095|(+3)|69|2|8|18|31|8|2||1545|1950|9,318||Thulium|Thulium|1879|Cleve|Schweden|fest|silbrig grau|0,19 ppm")
            StreamWriterDatei.WriteLine("70|Yb|173,04|III|0,175|||70|2|8|18|32|8|2||824|1430|6,973||Ytterbium|Ytterbium|1878|de Marignac|Schweiz|fest|silbrig weiß|2,5 ppm")
            StreamWriterDatei.WriteLine("71|Lu|174,97|III|0,175|0,093|(+3)|71|2|8|18|32|9|2||1652|3330|9,84||Lutetium|Lutetium|1907|Urbain|Frankreich|fest|silbrig weiß|0,7 ppm")
            StreamWriterDatei.WriteLine("72|Hf|178,49|IV|0,155|0,081|(+4)|72|2|8|18|32|10|2||2233|4603|13,28||Hafnium|Hafnium|1923|Coster/v. Hevesy|Dänemark|fest|stahlgrau|4,2 ppm")
            StreamWriterDatei.WriteLine("73|Ta|180,95|V|0,145|0,073|(+5)|73|2|8|18|32|11|2||3017|5420|16,65||Tantal|Tantalum|1802|Ekeberg|Schweden|fest|grau|8 ppm")
            StreamWriterDatei.WriteLine("74|W|183,84|VI|0,135|0,064|(+4)|74|2|8|18|32|12|2||3422|5930|19,3||Wolfram|Tungsten|1783|Brüder de Elhuyar|Spanien|fest|gräulich weiß, glänzend|64 ppm")
            StreamWriterDatei.WriteLine("75|Re|186,21|VII|0,135|||75|2|8|18|32|13|2||3186|5630|21,0||Rhenium|Rhenium|1925|Noddak/Tacke/Berg|Deutschland|fest|gräulich weiß|0,001 ppm")
            StreamWriterDatei.WriteLine("76|Os|190,2|VI, VIII|0,130|0,067|(+4)|76|2|8|18|32|14|2||3130|5000|22,59||Osmium|Osmium|1803|Tenant|England|fest|bläulich grau|0,01 ppm")
            StreamWriterDatei.WriteLine("77|Ir|192,2|III, IV|0,135|0,066|(+4)|77|2|8|18|32|15|2||2466|4130|22,65||Iridium|Iridium|1803|Tenant und andere|England/Frankreich|fest|silbrig weiß|0,001 ppm")
            StreamWriterDatei.WriteLine("78|Pt|195,08|II, IV|0,135|0,052|(+2)|78|2|8|18|32|17|1||1768,3|3827|21,45||Platin|Platinum|1557|Scaliger|Italien|fest|grau-weiß|0,005 ppm")
            StreamWriterDatei.WriteLine("79|Au|196,97|III|0,135||(+1)|79|2|8|18|32|18|1||1064,4|2940|19,32||Gold|Gold|5000 v. Chr.|unbekannt|unbekannt|fest|metallisch gelb|0,004 ppm")
            StreamWriterDatei.WriteLine("80|Hg|200,59|I, II|0,150|0,112|(+2)|80|2|8|18|32|18|2||-38,83|357|13,546||Quecksilber|Mercury|1500 v. Chr.|unbekannt|unbekannt|flüssig|silbrig weiß|0,4 ppm")
            StreamWriterDatei.WriteLine("81|Tl|204,38|I, III|0,190|0,095|(+3)|81|2|8|18|32|18|3||303,6|1460|11,85||Thallium|Thallium|1861|Crookes|England|fest|silbrig weiß|0,29 ppm")
            StreamWriterDatei.WriteLine("82|Pb|207,2|II, IV|0,174|0,084|(+4)|82|2|8|18|32|18|4||327,43|1744|11,34||Blei|Lead|2500 v. Chr.|unbekannt|unbekannt|fest|bläulich weiß|18 ppm")
            StreamWriterDatei.WriteLine("83|Bi|208,98|II, IV|0,160|0,084|(+4)|83|2|8|18|32|18|5||271,3|1560|9,78||Bismut (Wismut)|Bismut|1540|Agricola|Deutschland|fest|glänzend rötlich weiß|0,2 ppm")
            StreamWriterDatei.WriteLine("84|Po|210|II|0,176|||84|2|8|18|32|18|6||254|962|9,20||Polonium|Polonium|1898|Marie u. Pierre Curie|Frankreich|fest|silbrig|2,1E−11 ppm")
            StreamWriterDatei.WriteLine("85|At|209,99|I|0,150|||85|2|8|18|32|18|7||302||k.a.||Astat|Astatine|1940|Corson/MacKenzi|USA|fest|metallisch|3E−21 ppm")
            ' The relative mass is written in parentheses, "(222)", so the mass column is not
            ' always a plain number. Blank atomic and ionic radii leave a run of empty fields
            ' before the proton count.
            StreamWriterDatei.WriteLine("86|Rn|(222)|0||||86|2|8|18|32|18|8||-71|-61,8|9,73 g/l||Radon|Radon|1900|Dorn|Deutschland|gasförmig|farblos|6,1E−11 ppm")
            ' This is the first row that uses the Q shell: 2+8+18+32+18+8+1 = 87. The density is
            ' the placeholder "k.a.".
            StreamWriterDatei.WriteLine("87|Fr|223,02|I|||(+1)|87|2|8|18|32|18|8|1|27|677|k.a.||Francium|Francium|1939|Perey|Frankreich|fest|unbekannt|1,3E−18 ppm")
            StreamWriterDatei.WriteLine("88|Ra|226,03|II||0,176|(+2)|88|2|8|18|32|18|8|2|20|700|5,5.||Radium|Radium|1898|Marie u. Pierre Curie|Frankreich|fest|silbrig-weiß-metallisch|9,5E−11 ppm")
            StreamWriterDatei.WriteLine("89|Ac|227,0|III|0,195|0,118|(+3)|89|2|8|18|32|18|9|2|1050|3300|10,07||Actinium|Actinium|1899|Debierne|Frankreich|fest|silbrig|6E−14 ppm")
            StreamWriterDatei.WriteLine("90|Th|232,04|IV|0,180|0,114|(+3)|90|2|8|18|32|18|10|2|1755|4788|11,72||Thorium|Thorium|1798|Cavendish|England|fest|silbrig weiß|11 ppm")
            StreamWriterDatei.WriteLine("91|Pa|231,04|V|0,180|0,12|(+3)|91|2|8|18|32|20|9|2|1568||15,37||Protactinium|Protactinium|1917|Doddy/Cranston/Hahn|England/Deutschland|fest|hell, silbrig, metallisch glänzend|9E−8 ppm")
            StreamWriterDatei.WriteLine("92|U|238,03|IV, VI||0,111|(+3)|92|2|8|18|32|21|9|2|1133|3930|19,16||Uran|Uranium|1789|Klaproth|Deutschlamd|fest|silberweiß|3,2 ppm")
            StreamWriterDatei.WriteLine("93|Np|237,05|IV, VI|0,130|0,109|(+3)|93|2|8|18|32|22|9|2|639|3902|20,45||Neptunium|Neptunium|1940|McMillan/Abelson|USA|fest|silbrig|4E−14 ppm")
            StreamWriterDatei.WriteLine("94|Pu|244,06|III, IV|0,151||(+3)|94|2|8|18|32|24|8|2|639,4|3330|19,82||Plutonium|Plutonium|1940|Seaborg|USA|fest|silbriges Metall|2E−16 ppm")
            ' From here several rows end with a pipe followed by nothing, which makes the last
            ' field, the mass share, an empty string rather than a missing column.
            StreamWriterDatei.WriteLine("95|Am|243,06|III|0,184|0,106|(+3)|95|2|8|18|32|25|8|2|1176|2607|13,67||Americium|Americium|1944|Seaborg|USA|fest|silbrig-weißes Metall|")
            StreamWriterDatei.WriteLine("96|Cm|247,07|III|0,174|||96|2|8|18|32|25|9|2|1340|3110|13,51||Curium|Curium|1944|Seaborg|USA|fest|silbrig-weißes Metall|")
            ' The placeholder for a missing boiling point is spelled "k.A." with a capital A,
            ' while other rows use "k.a.". Recognising it therefore needs a case-insensitive
            ' comparison.
            StreamWriterDatei.WriteLine("97|Bk|(247)|III|0,170|||97|2|8|18|32|27|8|2|986|k.A.|14,78||Berkelium|Berkelium|1949|Seaborg|USA|fest|silberweiß|")
            StreamWriterDatei.WriteLine("98|Cf|(251)|III|0,186|||98|2|8|18|32|28|8|2|900|k.a.|15,1||Californium|Californium|1950|Seaborg|USA|fest|silbriges Metall|")
            ' The density "ber. 8.84" has a text prefix and a dot as its decimal mark, unlike the
            ' decimal commas elsewhere. Both the appearance and mass-share fields are empty.
            StreamWriterDatei.WriteLine("99|Es|(252)|III|0,203|||99|2|8|18|32|29|8|2|860|996|ber. 8.84||Einsteinium|Einsteinium|1952|Seaborg|USA|fest||")

            ' The three-digit atomic numbers change nothing about the layout; each row still has
            ' 27 fields.
            StreamWriterDatei.WriteLine("100|Fm|257,1|III|0,198|||100|2|8|18|32|30|8|2|852|k.a.|k.a.||Fermium|Fermium|1952|Seaborg|USA|fest||")
            StreamWriterDatei.WriteLine("101|Md|258|III||||101|2|8|18|32|31|8|2|k.a.|k.a.|k.a.||Mendelevium|Mendelevium|1955|Seaborg|USA|fest||")
            ' The state-of-matter, appearance and mass-share fields are all empty in this row.
            StreamWriterDatei.WriteLine("102|No|259|III||||102|2|8|18|32|32|8|2|k.a.|k.a.|k.a.||Nobelium|Nobelium|1958Seaborg|Seaborg|USA|||")
            StreamWriterDatei.WriteLine("103|Lr|266|||||103|2|8|18|32|32|9|2|k.a.|k.a.|k.a.||Lawrencium|Lawrencium|1961|Ghiorso|USA|fest||")
            ' From this row on, the melting point, boiling point, density and solubility are left
            ' blank rather than filled with "k.a.". The year field can hold two years joined by a
            ' slash.
            StreamWriterDatei.WriteLine("104|Rf|261,1|||||104|2|8|18|32|32|10|2|||||Rutherfordium|Rutherfordium|1964/1969|Flerow/Ghiorso|Sowjetunion/USA|||")
            ' From here the Q value carries a trailing asterisk, "2*", so the shell columns are
            ' not pure integers for the heaviest elements.
            StreamWriterDatei.WriteLine("105|Db|262,1|||||105|2|8|18|32|32|11|2*|||||Dubnium (Hahnium)|Dubnium|1967/1970|Flerow/Ghiorso|Sowjetunion/USA|||")
            StreamWriterDatei.WriteLine("106|Sg|263,1|||||106|2|8|18|32|32|12|2*|||||Seaborgium|Seaborgium|1974|Oganessian|Sowjetunion/USA|||")
            StreamWriterDatei.WriteLine("107|Bh|262,1|||||107|2|8|18|32|32|13|2*|||||Bohrium|Bohrium|1976|Oganessian|Sowjetunion/USA|||")
            StreamWriterDatei.WriteLine("108|Hs|265,3|||||108|2|8|18|32|32|14|2*|||||Hassium|Hassium|1984|Ges. f. Schwerionenforschung|Deutschland|||")
            StreamWriterDatei.WriteLine("109|Mt|268|||||109|2|8|18|32|32|15|2*|||||Meitnerium|Meitnerium|1982|Ges. f. Schwerionenforschung|Deutschland|||")
            StreamWriterDatei.WriteLine("110|Ds|281|||||110|2|8|18|32|32|16|2*|||||Darmstadtium|Darmstadtium|1994|Ges. f. Schwerionenforschung|Deutschland|||")
            StreamWriterDatei.WriteLine("111|Rg|(280)|||||111|2|8|18|32|32|17|2*|||||Röntgenium|Roentgenium|1994|es. f. Schwerionenforschung|Deutschland|||")
            StreamWriterDatei.WriteLine("112|Cn|(277)|||||112|2|8|18|32|32|18|2*|||||Copernicium|Copernicium|1996|Ges. f. Schwerionenforschung|Deutschland|||")
            ' The symbol has three letters. The second name column holds extra text in
            ' parentheses, and the country column can join two names with " + ".
            StreamWriterDatei.WriteLine("113|Uut|(287)|||||113|2|8|18|32|32|18|3*|||||Ununtrium|Ununtrium (Eka-Thallium)|203|Dubna|Russland|||")
            StreamWriterDatei.WriteLine("114|Fl|(289)|||||114|2|8|18|32|32|18|4*|||||Flerovium|Flerovium|1999|Dubna|Russland|||")
            StreamWriterDatei.WriteLine("115|Uup|(288)|||||115|2|8|18|32|32|18|5*|||||Ununpentium|Ununpentium (Eka-Bismut)|1999|Dubna + Lawrence Livermore National|Russland + USA|||")
            StreamWriterDatei.WriteLine("116|Lv|(293)|||||116|2|8|18|32|32|18|6*|||||Livermorium|Livermorium|2000|Dubna|Russland|||")
            StreamWriterDatei.WriteLine("117|Uus|(292)|||||117|2|8|18|32|32|18|7*|||||Ununseptium|Ununseptium (Eka-Astat)|2010|Dubna + Lawrence Livermore National|Russland + USA|||")
            ' This is the final row. Its appearance field holds a data-status note instead of a
            ' description, and its mass-share field is empty. When the Using block ends after this
            ' row, the writer is flushed and the file is closed.
            StreamWriterDatei.WriteLine("118|UUo|(294)|||||118|2|8|18|32|32|18|8*|||||Ununoctium|Ununoctium (Eka-Radon)|2002+2005|Dubna + Lawrence Livermore National|Russland + USA||Datenstand: Dez. 2015|")
        End Using
    End Sub
End Class
