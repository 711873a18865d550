Partial Module Gegevens


    ''' <summary>
    ''' Fills rows 1 to 98 of the two-dimensional Form1.treinseries array, one row per train series,
    ''' using only plain assignments with no loops, reads or branches. In every row, column 0 holds
    ''' the series number as a string and column 1 holds the train type. Columns 2 onward hold the
    ''' station codes in calling order, so a row's stop count is its last filled column minus one.
    ''' Rows differ in length, row 0 is never written, and the rows are not sorted by number. The
    ''' array must already exist with upper bounds of at least 98 and 26, or an assignment here
    ''' throws.
    ''' </summary>
    Public Sub treinseries()

        ' Column 0 takes the series number as text, not as an Integer. Any ordering or arithmetic
        ' on it needs a conversion first: as strings, "10500" sorts before "9100" because '1'
        ' comes before '9'.
        Form1.treinseries(1, 0) = "500"
        ' Column 1 always takes a type name drawn from a short, fixed set of strings. Code that
        ' groups or filters by type must therefore match these exact spellings, including the
        ' capital letter.
        Form1.treinseries(1, 1) = "Intercity"
        ' The first stop always sits at column 2. Reading a row's route means starting here and
        ' walking rightward; row 1 has seven stops, in columns 2 to 8.
        Form1.treinseries(1, 2) = "Gn"
        Form1.treinseries(1, 3) = "Asn"
        Form1.treinseries(1, 4) = "Zl"
        Form1.treinseries(1, 5) = "Amf"
        Form1.treinseries(1, 6) = "Ut"
        Form1.treinseries(1, 7) = "Gd"
        ' Row 1 ends at column 8, so any higher columns of this row keep whatever they held before
        ' this method ran. Row 7 (1700) ends with the same Amf, Ut, Gd, Gvc run.
        Form1.treinseries(1, 8) = "Gvc"

        ' Shares its first stop and Asn, Zl and Amf with row 1, but leaves at Amf for Hvs rather
        ' than Ut. A search by station pair can therefore match both rows, for example Gn to Amf.
        Form1.treinseries(2, 0) = "700"
        Form1.treinseries(2, 1) = "Intercity"
        Form1.treinseries(2, 2) = "Gn"
        Form1.treinseries(2, 3) = "Hrn"
        Form1.treinseries(2, 4) = "Asn"
        Form1.treinseries(2, 5) = "Bl"
        Form1.treinseries(2, 6) = "Hgv"
        Form1.treinseries(2, 7) = "Mp"
        Form1.treinseries(2, 8) = "Zl"
        Form1.treinseries(2, 9) = "Amf"
        Form1.treinseries(2, 10) = "Hvs"
        Form1.treinseries(2, 11) = "Dvd"
        Form1.treinseries(2, 12) = "Shl"

        ' With stops in columns 2 to 16, row 3 is one of the longer Intercity rows at 15 stations.
        ' Its first seven, Mt through Ut, reappear unchanged in row 20 (3500).
        Form1.treinseries(3, 0) = "800"
        Form1.treinseries(3, 1) = "Intercity"
        Form1.treinseries(3, 2) = "Mt"
        Form1.treinseries(3, 3) = "Std"
        Form1.treinseries(3, 4) = "Rm"
        Form1.treinseries(3, 5) = "Wt"
        Form1.treinseries(3, 6) = "Ehv"
        Form1.treinseries(3, 7) = "Ht"
        Form1.treinseries(3, 8) = "Ut"
        Form1.treinseries(3, 9) = "Asa"
        Form1.treinseries(3, 10) = "Asd"
        Form1.treinseries(3, 11) = "Zd"
        Form1.treinseries(3, 12) = "Cas"
        Form1.treinseries(3, 13) = "Hlo"
        Form1.treinseries(3, 14) = "Amr"
        Form1.treinseries(3, 15) = "Amrn"
        Form1.treinseries(3, 16) = "Sgn"

        ' Row 4 is the only row whose column 1 is not Intercity, Sprinter, Sneltrein or Stoptrein.
        ' A filter keyed on those four values would leave it out.
        Form1.treinseries(4, 0) = "900"
        Form1.treinseries(4, 1) = "Fyra"
        Form1.treinseries(4, 2) = "Asd"
        Form1.treinseries(4, 3) = "Shl"
        Form1.treinseries(4, 4) = "Rtd"
        Form1.treinseries(4, 5) = "Bd"

        ' Four stops only, in columns 2 to 5. Hvs and Asd also follow Amf in row 2, although there
        ' they are not adjacent.
        Form1.treinseries(5, 0) = "1500"
        Form1.treinseries(5, 1) = "Intercity"
        Form1.treinseries(5, 2) = "Amfs"
        Form1.treinseries(5, 3) = "Amf"
        Form1.treinseries(5, 4) = "Hvs"
        Form1.treinseries(5, 5) = "Asd"

        ' Rows 6 and 7 hold the same six stops in columns 2 to 7, Es through Amf. After that they
        ' split: row 6 goes on to Hvs, Dvd, Asdz, Shl and row 7 to Ut, Gd, Gvc.
        Form1.treinseries(6, 0) = "1600"
        Form1.treinseries(6, 1) = "Intercity"
        Form1.treinseries(6, 2) = "Es"
        Form1.treinseries(6, 3) = "Hgl"
        Form1.treinseries(6, 4) = "Aml"
        Form1.treinseries(6, 5) = "Dv"
        Form1.treinseries(6, 6) = "Apd"
        Form1.treinseries(6, 7) = "Amf"
        Form1.treinseries(6, 8) = "Hvs"
        Form1.treinseries(6, 9) = "Dvd"
        Form1.treinseries(6, 10) = "Asdz"
        Form1.treinseries(6, 11) = "Shl"

        ' Row 7 reaches column 10 while row 6 reaches 11. Sibling series that share a prefix can
        ' still differ in length, so each row needs its own end found.
        Form1.treinseries(7, 0) = "1700"
        Form1.treinseries(7, 1) = "Intercity"
        Form1.treinseries(7, 2) = "Es"
        Form1.treinseries(7, 3) = "Hgl"
        Form1.treinseries(7, 4) = "Aml"
        Form1.treinseries(7, 5) = "Dv"
        Form1.treinseries(7, 6) = "Apd"
        Form1.treinseries(7, 7) = "Amf"
        Form1.treinseries(7, 8) = "Ut"
        Form1.treinseries(7, 9) = "Gd"
        Form1.treinseries(7, 10) = "Gvc"

        ' Thirteen stops in columns 2 to 14. Vl and Br at the start are also the first two stops
        ' of row 85 (32300), a Stoptrein.
        Form1.treinseries(8, 0) = "1900"
        Form1.treinseries(8, 1) = "Intercity"
        Form1.treinseries(8, 2) = "Vl"
        Form1.treinseries(8, 3) = "Br"
        Form1.treinseries(8, 4) = "Hrt"
        Form1.treinseries(8, 5) = "Dn"
        Form1.treinseries(8, 6) = "Hm"
        Form1.treinseries(8, 7) = "Ehv"
        Form1.treinseries(8, 8) = "Tb"
        Form1.treinseries(8, 9) = "Bd"
        Form1.treinseries(8, 10) = "Ddr"
        Form1.treinseries(8, 11) = "Rtd"
        Form1.treinseries(8, 12) = "Dt"
        Form1.treinseries(8, 13) = "Gv"
        Form1.treinseries(8, 14) = "Gvc"

        ' The three stops Ut, Gd, Gvc equal the final three of rows 1 and 7. A lookup from Ut to
        ' Gvc therefore returns at least three series.
        Form1.treinseries(9, 0) = "2000"
        Form1.treinseries(9, 1) = "Intercity"
        Form1.treinseries(9, 2) = "Ut"
        Form1.treinseries(9, 3) = "Gd"
        Form1.treinseries(9, 4) = "Gvc"

        ' Row 62 (12100) starts with the same Vs, Vss, Mdb. It then inserts Arn, Bzl, Kbd and Rb
        ' between this row's stops and ends at Rsd, where this row goes on to Asd.
        Form1.treinseries(10, 0) = "2100"
        Form1.treinseries(10, 1) = "Intercity"
        Form1.treinseries(10, 2) = "Vs"
        Form1.treinseries(10, 3) = "Vss"
        Form1.treinseries(10, 4) = "Mdb"
        Form1.treinseries(10, 5) = "Gs"
        Form1.treinseries(10, 6) = "Krg"
        Form1.treinseries(10, 7) = "Bgn"
        Form1.treinseries(10, 8) = "Rsd"
        Form1.treinseries(10, 9) = "Ddr"
        Form1.treinseries(10, 10) = "Rtd"
        Form1.treinseries(10, 11) = "Gv"
        Form1.treinseries(10, 12) = "Ledn"
        Form1.treinseries(10, 13) = "Shl"
        Form1.treinseries(10, 14) = "Asd"

        ' Sixteen stops in columns 2 to 17. Part of the same Zlw, Ddzd, Ddr, Rlb, Rtb, Rtd run
        ' recurs in row 35 (5100), with extra stops between.
        Form1.treinseries(11, 0) = "2200"
        Form1.treinseries(11, 1) = "Sneltrein"
        Form1.treinseries(11, 2) = "Bd"
        Form1.treinseries(11, 3) = "Bdpb"
        Form1.treinseries(11, 4) = "Zlw"
        Form1.treinseries(11, 5) = "Ddzd"
        Form1.treinseries(11, 6) = "Ddr"
        Form1.treinseries(11, 7) = "Rlb"
        Form1.treinseries(11, 8) = "Rtb"
        Form1.treinseries(11, 9) = "Rtd"
        Form1.treinseries(11, 10) = "Sdm"
        Form1.treinseries(11, 11) = "Dt"
        Form1.treinseries(11, 12) = "Gv"
        Form1.treinseries(11, 13) = "Ledn"
        Form1.treinseries(11, 14) = "Had"
        Form1.treinseries(11, 15) = "Hlm"
        Form1.treinseries(11, 16) = "Ass"
        Form1.treinseries(11, 17) = "Asd"

        ' Three stops, Ut, Gd, Rtd. Rows 76, 78 and 89 run the same way but add Rta before Rtd, in
        ' columns 2 to 5.
        Form1.treinseries(12, 0) = "2400"
        Form1.treinseries(12, 1) = "Intercity"
        Form1.treinseries(12, 2) = "Ut"
        Form1.treinseries(12, 3) = "Gd"
        Form1.treinseries(12, 4) = "Rtd"

        ' Ends at Asd by way of Ass, as rows 11 and 37 do.
        Form1.treinseries(13, 0) = "2600"
        Form1.treinseries(13, 1) = "Sneltrein"
        Form1.treinseries(13, 2) = "Gvc"
        Form1.treinseries(13, 3) = "Ledn"
        Form1.treinseries(13, 4) = "Shl"
        Form1.treinseries(13, 5) = "Asdl"
        Form1.treinseries(13, 6) = "Ass"
        Form1.treinseries(13, 7) = "Asd"

        ' The last four stops, Amf, Ut, Gd, Rta, Rtd from column 4, equal the tail of rows 63 and
        ' 64.
        Form1.treinseries(14, 0) = "2800"
        Form1.treinseries(14, 1) = "Intercity"
        Form1.treinseries(14, 2) = "Dv"
        Form1.treinseries(14, 3) = "Apd"
        Form1.treinseries(14, 4) = "Amf"
        Form1.treinseries(14, 5) = "Ut"
        Form1.treinseries(14, 6) = "Gd"
        Form1.treinseries(14, 7) = "Rta"
        Form1.treinseries(14, 8) = "Rtd"

        ' A five-stop Stoptrein. Its first four codes open row 64 (12700) as well, which then runs
        ' on to Rtd.
        Form1.treinseries(15, 0) = "2900"
        Form1.treinseries(15, 1) = "Stoptrein"
        Form1.treinseries(15, 2) = "Lw"
        Form1.treinseries(15, 3) = "Gw"
        Form1.treinseries(15, 4) = "Akm"
        Form1.treinseries(15, 5) = "Hr"
        Form1.treinseries(15, 6) = "Wv"

        ' Fifteen stops in columns 2 to 16. Ut, Asa, Asd, Zd, Cas match row 3, but after Cas this
        ' row goes straight to Amr and leaves out Hlo.
        Form1.treinseries(16, 0) = "3000"
        Form1.treinseries(16, 1) = "Intercity"
        Form1.treinseries(16, 2) = "Nm"
        Form1.treinseries(16, 3) = "Ah"
        Form1.treinseries(16, 4) = "Ed"
        Form1.treinseries(16, 5) = "Klp"
        Form1.treinseries(16, 6) = "Db"
        Form1.treinseries(16, 7) = "Ut"
        Form1.treinseries(16, 8) = "Asa"
        Form1.treinseries(16, 9) = "Asd"
        Form1.treinseries(16, 10) = "Zd"
        Form1.treinseries(16, 11) = "Cas"
        Form1.treinseries(16, 12) = "Amr"
        Form1.treinseries(16, 13) = "Hwd"
        Form1.treinseries(16, 14) = "Ana"
        Form1.treinseries(16, 15) = "Hdrz"
        Form1.treinseries(16, 16) = "Hdr"

        ' Runs Nm, Ah, Ed, Db like row 16 without Klp. After Ut it takes Asb, Asdz, Shl, the same
        ' ending row 20 uses.
        Form1.treinseries(17, 0) = "3100"
        Form1.treinseries(17, 1) = "Intercity"
        Form1.treinseries(17, 2) = "Nm"
        Form1.treinseries(17, 3) = "Ah"
        Form1.treinseries(17, 4) = "Ed"
        Form1.treinseries(17, 5) = "Db"
        Form1.treinseries(17, 6) = "Ut"
        Form1.treinseries(17, 7) = "Asb"
        Form1.treinseries(17, 8) = "Asdz"
        Form1.treinseries(17, 9) = "Shl"

        ' Ten Sprinter stops in columns 2 to 11, from Hfd through Shl and Ass to Hnk.
        Form1.treinseries(18, 0) = "3300"
        Form1.treinseries(18, 1) = "Sprinter"
        Form1.treinseries(18, 2) = "Hfd"
        Form1.treinseries(18, 3) = "Shl"
        Form1.treinseries(18, 4) = "Ass"
        Form1.treinseries(18, 5) = "Zd"
        Form1.treinseries(18, 6) = "Zdk"
        Form1.treinseries(18, 7) = "Pmw"
        Form1.treinseries(18, 8) = "Pmr"
        Form1.treinseries(18, 9) = "Pmo"
        Form1.treinseries(18, 10) = "Hn"
        Form1.treinseries(18, 11) = "Hnk"

        ' Fourteen stops in columns 2 to 15. Cas, Hlo, Amr, Amrn appear here in the same order as
        ' in row 3.
        Form1.treinseries(19, 0) = "3400"
        Form1.treinseries(19, 1) = "Sneltrein"
        Form1.treinseries(19, 2) = "Gvc"
        Form1.treinseries(19, 3) = "Laa"
        Form1.treinseries(19, 4) = "Ledn"
        Form1.treinseries(19, 5) = "Had"
        Form1.treinseries(19, 6) = "Hlm"
        Form1.treinseries(19, 7) = "Bv"
        Form1.treinseries(19, 8) = "Utg"
        Form1.treinseries(19, 9) = "Cas"
        Form1.treinseries(19, 10) = "Hlo"
        Form1.treinseries(19, 11) = "Amr"
        Form1.treinseries(19, 12) = "Amrn"
        Form1.treinseries(19, 13) = "Hwd"
        Form1.treinseries(19, 14) = "Obd"
        Form1.treinseries(19, 15) = "Hn"

        ' Columns 2 to 8 repeat row 3 exactly, Mt through Ut. The rows differ only from column 9,
        ' where this one goes to Asb rather than Asa.
        Form1.treinseries(20, 0) = "3500"
        Form1.treinseries(20, 1) = "Intercity"
        Form1.treinseries(20, 2) = "Mt"
        Form1.treinseries(20, 3) = "Std"
        Form1.treinseries(20, 4) = "Rm"
        Form1.treinseries(20, 5) = "Wt"
        Form1.treinseries(20, 6) = "Ehv"
        Form1.treinseries(20, 7) = "Ht"
        Form1.treinseries(20, 8) = "Ut"
        Form1.treinseries(20, 9) = "Asb"
        Form1.treinseries(20, 10) = "Asdz"
        Form1.treinseries(20, 11) = "Shl"

        ' With stops in columns 2 to 18, this is the longest Intercity row. The single-letter code
        ' in column 7 is stored as given and also appears in row 29.
        Form1.treinseries(21, 0) = "3600"
        Form1.treinseries(21, 1) = "Intercity"
        Form1.treinseries(21, 2) = "Rsd"
        Form1.treinseries(21, 3) = "Etn"
        Form1.treinseries(21, 4) = "Bd"
        Form1.treinseries(21, 5) = "Tb"
        Form1.treinseries(21, 6) = "Ht"
        Form1.treinseries(21, 7) = "O"
        Form1.treinseries(21, 8) = "Nm"
        Form1.treinseries(21, 9) = "Nml"
        Form1.treinseries(21, 10) = "Est"
        Form1.treinseries(21, 11) = "Ahz"
        Form1.treinseries(21, 12) = "Ah"
        Form1.treinseries(21, 13) = "Dr"
        Form1.treinseries(21, 14) = "Zp"
        Form1.treinseries(21, 15) = "Dv"
        Form1.treinseries(21, 16) = "Ost"
        Form1.treinseries(21, 17) = "Wh"
        Form1.treinseries(21, 18) = "Zl"

        ' Every stop of this row also appears, in the same order, in row 28 (4300). A search by
        ' station pair on this route therefore matches both.
        Form1.treinseries(22, 0) = "3700"
        Form1.treinseries(22, 1) = "Intercity"
        Form1.treinseries(22, 2) = "Lls"
        Form1.treinseries(22, 3) = "Almo"
        Form1.treinseries(22, 4) = "Alm"
        Form1.treinseries(22, 5) = "Dvd"
        Form1.treinseries(22, 6) = "Asdz"
        Form1.treinseries(22, 7) = "Shl"

        ' Row 52 (8000) holds these same eight stops in the same order, adding Dln, Gbg and Mrb
        ' between them.
        Form1.treinseries(23, 0) = "3800"
        Form1.treinseries(23, 1) = "Sneltrein"
        Form1.treinseries(23, 2) = "Emn"
        Form1.treinseries(23, 3) = "Emnz"
        Form1.treinseries(23, 4) = "Na"
        Form1.treinseries(23, 5) = "Co"
        Form1.treinseries(23, 6) = "Hdb"
        Form1.treinseries(23, 7) = "Omn"
        Form1.treinseries(23, 8) = "Dl"
        Form1.treinseries(23, 9) = "Zl"

        ' Starts at Lls like rows 22 and 28, but stops at Asd and turns back through Ass and Shl
        ' to Hfd.
        Form1.treinseries(24, 0) = "3900"
        Form1.treinseries(24, 1) = "Intercity"
        Form1.treinseries(24, 2) = "Lls"
        Form1.treinseries(24, 3) = "Alm"
        Form1.treinseries(24, 4) = "Asd"
        Form1.treinseries(24, 5) = "Ass"
        Form1.treinseries(24, 6) = "Shl"
        Form1.treinseries(24, 7) = "Hfd"

        ' This row reaches column 26, the highest column written anywhere in the method. It is
        ' what forces the array's second upper bound to be at least 26.
        Form1.treinseries(25, 0) = "4000"
        Form1.treinseries(25, 1) = "Sprinter"
        Form1.treinseries(25, 2) = "Rtd"
        Form1.treinseries(25, 3) = "Rtn"
        Form1.treinseries(25, 4) = "Rta"
        Form1.treinseries(25, 5) = "Cps"
        Form1.treinseries(25, 6) = "Nwk"
        Form1.treinseries(25, 7) = "Gd"
        Form1.treinseries(25, 8) = "Gdg"
        Form1.treinseries(25, 9) = "Wd"
        Form1.treinseries(25, 10) = "Bkl"
        Form1.treinseries(25, 11) = "Ac"
        Form1.treinseries(25, 12) = "Ashd"
        Form1.treinseries(25, 13) = "Asb"
        Form1.treinseries(25, 14) = "Dvd"
        Form1.treinseries(25, 15) = "Asa"
        Form1.treinseries(25, 16) = "Asdm"
        Form1.treinseries(25, 17) = "Asd"
        Form1.treinseries(25, 18) = "Zd"
        Form1.treinseries(25, 19) = "Kbw"
        Form1.treinseries(25, 20) = "Kzd"
        Form1.treinseries(25, 21) = "Wm"
        Form1.treinseries(25, 22) = "Kma"
        Form1.treinseries(25, 23) = "Utg"
        Form1.treinseries(25, 24) = "Cas"
        Form1.treinseries(25, 25) = "Hlo"
        Form1.treinseries(25, 26) = "Amr"

        ' Ten stops from Rtd to Hlds. Row 86 (14200) holds exactly the same list, so the stops
        ' alone never tell these two series apart; only column 0 differs.
        Form1.treinseries(26, 0) = "4100"
        Form1.treinseries(26, 1) = "Sprinter"
        Form1.treinseries(26, 2) = "Rtd"
        Form1.treinseries(26, 3) = "Sdm"
        Form1.treinseries(26, 4) = "Nwl"
        Form1.treinseries(26, 5) = "Vdo"
        Form1.treinseries(26, 6) = "Vdg"
        Form1.treinseries(26, 7) = "Vdw"
        Form1.treinseries(26, 8) = "Mss"
        Form1.treinseries(26, 9) = "Msw"
        Form1.treinseries(26, 10) = "Hld"
        Form1.treinseries(26, 11) = "Hlds"

        ' Row 27 matches row 26 up to Msw in column 9 and leaves out the last two stops. Columns
        ' 10 and 11 of this row are not written here.
        Form1.treinseries(27, 0) = "4200"
        Form1.treinseries(27, 1) = "Sprinter"
        Form1.treinseries(27, 2) = "Rtd"
        Form1.treinseries(27, 3) = "Sdm"
        Form1.treinseries(27, 4) = "Nwl"
        Form1.treinseries(27, 5) = "Vdo"
        Form1.treinseries(27, 6) = "Vdg"
        Form1.treinseries(27, 7) = "Vdw"
        Form1.treinseries(27, 8) = "Mss"
        Form1.treinseries(27, 9) = "Msw"

        ' Lls, Almo, Alm, Dvd, Asdz and Shl keep the order they have in row 22. This row adds
        ' Almb, Almp, Almm, Wp, Dmnz and Rai between them and Hfd at the end.
        Form1.treinseries(28, 0) = "4300"
        Form1.treinseries(28, 1) = "Sprinter"
        Form1.treinseries(28, 2) = "Lls"
        Form1.treinseries(28, 3) = "Almo"
        Form1.treinseries(28, 4) = "Almb"
        Form1.treinseries(28, 5) = "Almp"
        Form1.treinseries(28, 6) = "Alm"
        Form1.treinseries(28, 7) = "Almm"
        Form1.treinseries(28, 8) = "Wp"
        Form1.treinseries(28, 9) = "Dmnz"
        Form1.treinseries(28, 10) = "Dvd"
        Form1.treinseries(28, 11) = "Rai"
        Form1.treinseries(28, 12) = "Asdz"
        Form1.treinseries(28, 13) = "Shl"
        Form1.treinseries(28, 14) = "Hfd"

        ' Ht, O and Nm also appear in row 21. In that row, though, Ht comes before O and Nm with
        ' no stops between.
        Form1.treinseries(29, 0) = "4400"
        Form1.treinseries(29, 1) = "Sprinter"
        Form1.treinseries(29, 2) = "Ht"
        Form1.treinseries(29, 3) = "Hto"
        Form1.treinseries(29, 4) = "Rs"
        Form1.treinseries(29, 5) = "Ow"
        Form1.treinseries(29, 6) = "O"
        Form1.treinseries(29, 7) = "Rvs"
        Form1.treinseries(29, 8) = "Wc"
        Form1.treinseries(29, 9) = "Nmd"
        Form1.treinseries(29, 10) = "Nm"

        ' Seven stops. Row 68 (14500) is the same list with Hks inserted at column 6, which moves
        ' Bkg, Bkf and Ekz one column to the right.
        Form1.treinseries(30, 0) = "4500"
        Form1.treinseries(30, 1) = "Intercity"
        Form1.treinseries(30, 2) = "Asd"
        Form1.treinseries(30, 3) = "Ass"
        Form1.treinseries(30, 4) = "Hn"
        Form1.treinseries(30, 5) = "Hnk"
        Form1.treinseries(30, 6) = "Bkg"
        Form1.treinseries(30, 7) = "Bkf"
        Form1.treinseries(30, 8) = "Ekz"

        ' Ends Wp, Dmn, Assp, Asdm, Asd. Row 41 (5800) ends the same way without Assp.
        Form1.treinseries(31, 0) = "4600"
        Form1.treinseries(31, 1) = "Sprinter"
        Form1.treinseries(31, 2) = "Almo"
        Form1.treinseries(31, 3) = "Almb"
        Form1.treinseries(31, 4) = "Almp"
        Form1.treinseries(31, 5) = "Alm"
        Form1.treinseries(31, 6) = "Almm"
        Form1.treinseries(31, 7) = "Wp"
        Form1.treinseries(31, 8) = "Dmn"
        Form1.treinseries(31, 9) = "Assp"
        Form1.treinseries(31, 10) = "Asdm"
        Form1.treinseries(31, 11) = "Asd"

        ' Ten stops from Utg to Asd. Hlm, Hlms, Ass, Asd at the end match the last four of row 95
        ' (15400).
        Form1.treinseries(32, 0) = "4800"
        Form1.treinseries(32, 1) = "Sprinter"
        Form1.treinseries(32, 2) = "Utg"
        Form1.treinseries(32, 3) = "Hk"
        Form1.treinseries(32, 4) = "Bv"
        Form1.treinseries(32, 5) = "Drh"
        Form1.treinseries(32, 6) = "Sptn"
        Form1.treinseries(32, 7) = "Bll"
        Form1.treinseries(32, 8) = "Hlm"
        Form1.treinseries(32, 9) = "Hlms"
        Form1.treinseries(32, 10) = "Ass"
        Form1.treinseries(32, 11) = "Asd"

        ' Seven stops starting Ut, Uto, Hvsp, Hvs. Row 40 (5700) starts the same way but with Hor
        ' between Uto and Hvsp.
        Form1.treinseries(33, 0) = "4900"
        Form1.treinseries(33, 1) = "Intercity"
        Form1.treinseries(33, 2) = "Ut"
        Form1.treinseries(33, 3) = "Uto"
        Form1.treinseries(33, 4) = "Hvsp"
        Form1.treinseries(33, 5) = "Hvs"
        Form1.treinseries(33, 6) = "Ndb"
        Form1.treinseries(33, 7) = "Almm"
        Form1.treinseries(33, 8) = "Alm"

        ' Seventeen stops in columns 2 to 18. Columns 2 to 12, Ddr through Rsw, reappear as
        ' columns 7 to 17 of row 35.
        Form1.treinseries(34, 0) = "5000"
        Form1.treinseries(34, 1) = "Stoptrein"
        Form1.treinseries(34, 2) = "Ddr"
        Form1.treinseries(34, 3) = "Zwd"
        Form1.treinseries(34, 4) = "Brd"
        Form1.treinseries(34, 5) = "Rlb"
        Form1.treinseries(34, 6) = "Rtz"
        Form1.treinseries(34, 7) = "Rtb"
        Form1.treinseries(34, 8) = "Rtd"
        Form1.treinseries(34, 9) = "Sdm"
        Form1.treinseries(34, 10) = "Dtz"
        Form1.treinseries(34, 11) = "Dt"
        Form1.treinseries(34, 12) = "Rsw"
        Form1.treinseries(34, 13) = "Gv"
        Form1.treinseries(34, 14) = "Laa"
        Form1.treinseries(34, 15) = "Gvm"
        Form1.treinseries(34, 16) = "Vst"
        Form1.treinseries(34, 17) = "Dvnk"
        Form1.treinseries(34, 18) = "Ledn"

        ' Row 35 reaches column 20, the second-longest row. It shares eleven consecutive stops
        ' with row 34, then ends at Gvc by way of Gvmw and Gv instead of turning to Ledn.
        Form1.treinseries(35, 0) = "5100"
        Form1.treinseries(35, 1) = "Sprinter"
        Form1.treinseries(35, 2) = "Rsd"
        Form1.treinseries(35, 3) = "Odb"
        Form1.treinseries(35, 4) = "Zvb"
        Form1.treinseries(35, 5) = "Zlw"
        Form1.treinseries(35, 6) = "Ddzd"
        Form1.treinseries(35, 7) = "Ddr"
        Form1.treinseries(35, 8) = "Zwd"
        Form1.treinseries(35, 9) = "Brd"
        Form1.treinseries(35, 10) = "Rlb"
        Form1.treinseries(35, 11) = "Rtz"
        Form1.treinseries(35, 12) = "Rtb"
        Form1.treinseries(35, 13) = "Rtd"
        Form1.treinseries(35, 14) = "Sdm"
        Form1.treinseries(35, 15) = "Dtz"
        Form1.treinseries(35, 16) = "Dt"
        Form1.treinseries(35, 17) = "Rsw"
        Form1.treinseries(35, 18) = "Gvmw"
        Form1.treinseries(35, 19) = "Gv"
        Form1.treinseries(35, 20) = "Gvc"

        ' Ehv, Ehb, Bet, Btl also appear in row 57 (9600) in the same order. After them this row
        ' goes to Ot and Tb, while that row goes to Vg and Ht.
        Form1.treinseries(36, 0) = "5200"
        Form1.treinseries(36, 1) = "Sprinter"
        Form1.treinseries(36, 2) = "Ehv"
        Form1.treinseries(36, 3) = "Ehb"
        Form1.treinseries(36, 4) = "Bet"
        Form1.treinseries(36, 5) = "Btl"
        Form1.treinseries(36, 6) = "Ot"
        Form1.treinseries(36, 7) = "Tb"
        Form1.treinseries(36, 8) = "Tbu"

        ' Row 84 (14400) holds the first three of these stops. Row 95 (15400) holds all five with
        ' Hlms inserted after Hlm.
        Form1.treinseries(37, 0) = "5400"
        Form1.treinseries(37, 1) = "Intercity"
        Form1.treinseries(37, 2) = "Zvt"
        Form1.treinseries(37, 3) = "Ovn"
        Form1.treinseries(37, 4) = "Hlm"
        Form1.treinseries(37, 5) = "Ass"
        Form1.treinseries(37, 6) = "Asd"

        ' Eight stops from Brn to Ut. Uto and Ut at the end also close row 39 (5600).
        Form1.treinseries(38, 0) = "5500"
        Form1.treinseries(38, 1) = "Sprinter"
        Form1.treinseries(38, 2) = "Brn"
        Form1.treinseries(38, 3) = "Sd"
        Form1.treinseries(38, 4) = "St"
        Form1.treinseries(38, 5) = "Stz"
        Form1.treinseries(38, 6) = "Dld"
        Form1.treinseries(38, 7) = "Bhv"
        Form1.treinseries(38, 8) = "Uto"
        Form1.treinseries(38, 9) = "Ut"

        ' Fifteen stops from Zl to Ut, ending Bhv, Dld, Uto, Ut.
        Form1.treinseries(39, 0) = "5600"
        Form1.treinseries(39, 1) = "Sprinter"
        Form1.treinseries(39, 2) = "Zl"
        Form1.treinseries(39, 3) = "Wz"
        Form1.treinseries(39, 4) = "Hde"
        Form1.treinseries(39, 5) = "Ns"
        Form1.treinseries(39, 6) = "Hd"
        Form1.treinseries(39, 7) = "Eml"
        Form1.treinseries(39, 8) = "Pt"
        Form1.treinseries(39, 9) = "Nkk"
        Form1.treinseries(39, 10) = "Avat"
        Form1.treinseries(39, 11) = "Amfs"
        Form1.treinseries(39, 12) = "Amf"
        Form1.treinseries(39, 13) = "Bhv"
        Form1.treinseries(39, 14) = "Dld"
        Form1.treinseries(39, 15) = "Uto"
        Form1.treinseries(39, 16) = "Ut"

        ' Fifteen stops. Asdz, Shl, Hfd here follow the same order as at the end of row 28.
        Form1.treinseries(40, 0) = "5700"
        Form1.treinseries(40, 1) = "Sprinter"
        Form1.treinseries(40, 2) = "Ut"
        Form1.treinseries(40, 3) = "Uto"
        Form1.treinseries(40, 4) = "Hor"
        Form1.treinseries(40, 5) = "Hvsp"
        Form1.treinseries(40, 6) = "Hvs"
        Form1.treinseries(40, 7) = "Bsmz"
        Form1.treinseries(40, 8) = "Ndb"
        Form1.treinseries(40, 9) = "Wp"
        Form1.treinseries(40, 10) = "Dmnz"
        Form1.treinseries(40, 11) = "Dvd"
        Form1.treinseries(40, 12) = "Asdz"
        Form1.treinseries(40, 13) = "Shl"
        Form1.treinseries(40, 14) = "Hfd"
        Form1.treinseries(40, 15) = "Nvp"
        Form1.treinseries(40, 16) = "Ledn"

        ' Starts Avat, Amfs, Amf as row 39 does after Nkk. It then runs through Hvs to Asd.
        Form1.treinseries(41, 0) = "5800"
        Form1.treinseries(41, 1) = "Sprinter"
        Form1.treinseries(41, 2) = "Avat"
        Form1.treinseries(41, 3) = "Amfs"
        Form1.treinseries(41, 4) = "Amf"
        Form1.treinseries(41, 5) = "Brn"
        Form1.treinseries(41, 6) = "Hvs"
        Form1.treinseries(41, 7) = "Hvsn"
        Form1.treinseries(41, 8) = "Bsmz"
        Form1.treinseries(41, 9) = "Ndb"
        Form1.treinseries(41, 10) = "Wp"
        Form1.treinseries(41, 11) = "Dmn"
        Form1.treinseries(41, 12) = "Asdm"
        Form1.treinseries(41, 13) = "Asd"

        ' Row 70 (16000) shares this row's columns 4 to 9, Gdm through Ut, and differs only in its
        ' first two stops.
        Form1.treinseries(42, 0) = "6000"
        Form1.treinseries(42, 1) = "Sprinter"
        Form1.treinseries(42, 2) = "Tl"
        Form1.treinseries(42, 3) = "Tpsw"
        Form1.treinseries(42, 4) = "Gdm"
        Form1.treinseries(42, 5) = "Cl"
        Form1.treinseries(42, 6) = "Htnc"
        Form1.treinseries(42, 7) = "Htn"
        Form1.treinseries(42, 8) = "Utl"
        Form1.treinseries(42, 9) = "Ut"

        ' Laa, Gvm, Vst, Dvnk, Ledn match columns 14 to 18 of row 34. This row then continues past
        ' Ledn to Hlm.
        Form1.treinseries(43, 0) = "6300"
        Form1.treinseries(43, 1) = "Sprinter"
        Form1.treinseries(43, 2) = "Gvc"
        Form1.treinseries(43, 3) = "Laa"
        Form1.treinseries(43, 4) = "Gvm"
        Form1.treinseries(43, 5) = "Vst"
        Form1.treinseries(43, 6) = "Dvnk"
        Form1.treinseries(43, 7) = "Ledn"
        Form1.treinseries(43, 8) = "Vh"
        Form1.treinseries(43, 9) = "Hil"
        Form1.treinseries(43, 10) = "Had"
        Form1.treinseries(43, 11) = "Hlm"

        ' Five stops from Wt to Ehv.
        Form1.treinseries(44, 0) = "6400"
        Form1.treinseries(44, 1) = "Sprinter"
        Form1.treinseries(44, 2) = "Wt"
        Form1.treinseries(44, 3) = "Mz"
        Form1.treinseries(44, 4) = "Hze"
        Form1.treinseries(44, 5) = "Gp"
        Form1.treinseries(44, 6) = "Ehv"

        ' Nine stops. The first two, Mtr and Mt, are also the last two of row 82 (32000), in
        ' reverse order.
        Form1.treinseries(45, 0) = "6800"
        Form1.treinseries(45, 1) = "Sprinter"
        Form1.treinseries(45, 2) = "Mtr"
        Form1.treinseries(45, 3) = "Mt"
        Form1.treinseries(45, 4) = "Bde"
        Form1.treinseries(45, 5) = "Bk"
        Form1.treinseries(45, 6) = "Lut"
        Form1.treinseries(45, 7) = "Std"
        Form1.treinseries(45, 8) = "Srn"
        Form1.treinseries(45, 9) = "Ec"
        Form1.treinseries(45, 10) = "Rm"

        ' Seven stops from Hrl to Std. Row 77 (20800) holds just these two end points.
        Form1.treinseries(46, 0) = "6900"
        Form1.treinseries(46, 1) = "Sprinter"
        Form1.treinseries(46, 2) = "Hrl"
        Form1.treinseries(46, 3) = "Hb"
        Form1.treinseries(46, 4) = "Nh"
        Form1.treinseries(46, 5) = "Sn"
        Form1.treinseries(46, 6) = "Sbk"
        Form1.treinseries(46, 7) = "Gln"
        Form1.treinseries(46, 8) = "Std"

        ' Fourteen stops. The first seven, Es through Wdn, are repeated in row 51 (7900), which
        ' then ends at Nvd.
        Form1.treinseries(47, 0) = "7000"
        Form1.treinseries(47, 1) = "Sprinter"
        Form1.treinseries(47, 2) = "Es"
        Form1.treinseries(47, 3) = "Esd"
        Form1.treinseries(47, 4) = "Hgl"
        Form1.treinseries(47, 5) = "Bn"
        Form1.treinseries(47, 6) = "Amri"
        Form1.treinseries(47, 7) = "Aml"
        Form1.treinseries(47, 8) = "Wdn"
        Form1.treinseries(47, 9) = "Rsn"
        Form1.treinseries(47, 10) = "Hon"
        Form1.treinseries(47, 11) = "Dvc"
        Form1.treinseries(47, 12) = "Dv"
        Form1.treinseries(47, 13) = "Twl"
        Form1.treinseries(47, 14) = "Apdo"
        Form1.treinseries(47, 15) = "Apd"

        ' Ten stops. Row 71 (17400) is this list without Rhn, so every stop there sits one column
        ' to the left of its place here.
        Form1.treinseries(48, 0) = "7400"
        Form1.treinseries(48, 1) = "Sprinter"
        Form1.treinseries(48, 2) = "Rhn"
        Form1.treinseries(48, 3) = "Vndc"
        Form1.treinseries(48, 4) = "Vndw"
        Form1.treinseries(48, 5) = "Mrn"
        Form1.treinseries(48, 6) = "Db"
        Form1.treinseries(48, 7) = "Bnk"
        Form1.treinseries(48, 8) = "Ut"
        Form1.treinseries(48, 9) = "Utzl"
        Form1.treinseries(48, 10) = "Mas"
        Form1.treinseries(48, 11) = "Bkl"

        ' A four-stop Sprinter from Ah to Ed. Ed is also the first stop of row 80 (31300).
        Form1.treinseries(49, 0) = "7500"
        Form1.treinseries(49, 1) = "Sprinter"
        Form1.treinseries(49, 2) = "Ah"
        Form1.treinseries(49, 3) = "Otb"
        Form1.treinseries(49, 4) = "Wf"
        Form1.treinseries(49, 5) = "Ed"

        ' Twelve stops from Zp to Nm. Row 21 holds a sparser subset of them, Nm, Nml, Est, Ahz,
        ' Ah, Dr, Zp, in the reverse order.
        Form1.treinseries(50, 0) = "7600"
        Form1.treinseries(50, 1) = "Sprinter"
        Form1.treinseries(50, 2) = "Zp"
        Form1.treinseries(50, 3) = "Bmn"
        Form1.treinseries(50, 4) = "Dr"
        Form1.treinseries(50, 5) = "Rh"
        Form1.treinseries(50, 6) = "Vp"
        Form1.treinseries(50, 7) = "Ahpr"
        Form1.treinseries(50, 8) = "Ahp"
        Form1.treinseries(50, 9) = "Ah"
        Form1.treinseries(50, 10) = "Ahz"
        Form1.treinseries(50, 11) = "Est"
        Form1.treinseries(50, 12) = "Nml"
        Form1.treinseries(50, 13) = "Nm"

        ' Stops at column 9. Columns 10 to 15 of this row are not written, unlike row 47 with
        ' which it shares columns 2 to 8.
        Form1.treinseries(51, 0) = "7900"
        Form1.treinseries(51, 1) = "Sprinter"
        Form1.treinseries(51, 2) = "Es"
        Form1.treinseries(51, 3) = "Esd"
        Form1.treinseries(51, 4) = "Hgl"
        Form1.treinseries(51, 5) = "Bn"
        Form1.treinseries(51, 6) = "Amri"
        Form1.treinseries(51, 7) = "Aml"
        Form1.treinseries(51, 8) = "Wdn"
        Form1.treinseries(51, 9) = "Nvd"

        ' The same end points as row 23 (3800), with three more stops, so its last column is 12
        ' rather than 9.
        Form1.treinseries(52, 0) = "8000"
        Form1.treinseries(52, 1) = "Stoptrein"
        Form1.treinseries(52, 2) = "Emn"
        Form1.treinseries(52, 3) = "Emnz"
        Form1.treinseries(52, 4) = "Na"
        Form1.treinseries(52, 5) = "Dln"
        Form1.treinseries(52, 6) = "Co"
        Form1.treinseries(52, 7) = "Gbg"
        Form1.treinseries(52, 8) = "Hdb"
        Form1.treinseries(52, 9) = "Mrb"
        Form1.treinseries(52, 10) = "Omn"
        Form1.treinseries(52, 11) = "Dl"
        Form1.treinseries(52, 12) = "Zl"

        ' Two stops, Zl and Kpn, in columns 2 and 3. This is one of the shortest rows, so readers
        ' must handle routes with no intermediate stop.
        Form1.treinseries(53, 0) = "8500"
        Form1.treinseries(53, 1) = "Stoptrein"
        Form1.treinseries(53, 2) = "Zl"
        Form1.treinseries(53, 3) = "Kpn"

        ' Six stops. Apn, Ldl, Ledn at the end also close rows 74 and 87.
        Form1.treinseries(54, 0) = "8800"
        Form1.treinseries(54, 1) = "Intercity"
        Form1.treinseries(54, 2) = "Ut"
        Form1.treinseries(54, 3) = "Wd"
        Form1.treinseries(54, 4) = "Bdg"
        Form1.treinseries(54, 5) = "Apn"
        Form1.treinseries(54, 6) = "Ldl"
        Form1.treinseries(54, 7) = "Ledn"

        ' A Stoptrein whose seven stops equal columns 2 to 8 of row 2, an Intercity. Type and
        ' series number are what set the two apart.
        Form1.treinseries(55, 0) = "9100"
        Form1.treinseries(55, 1) = "Stoptrein"
        Form1.treinseries(55, 2) = "Gn"
        Form1.treinseries(55, 3) = "Hrn"
        Form1.treinseries(55, 4) = "Asn"
        Form1.treinseries(55, 5) = "Bl"
        Form1.treinseries(55, 6) = "Hgv"
        Form1.treinseries(55, 7) = "Mp"
        Form1.treinseries(55, 8) = "Zl"

        ' Five stops. Row 74 (19500) repeats them and adds Ldl and Ledn.
        Form1.treinseries(56, 0) = "9500"
        Form1.treinseries(56, 1) = "Sprinter"
        Form1.treinseries(56, 2) = "Gd"
        Form1.treinseries(56, 3) = "Wad"
        Form1.treinseries(56, 4) = "Wadn"
        Form1.treinseries(56, 5) = "Bsk"
        Form1.treinseries(56, 6) = "Apn"

        ' Eleven stops from Dn to Ht. Dn and Hm also appear in row 8, in the same order.
        Form1.treinseries(57, 0) = "9600"
        Form1.treinseries(57, 1) = "Sprinter"
        Form1.treinseries(57, 2) = "Dn"
        Form1.treinseries(57, 3) = "Hmbh"
        Form1.treinseries(57, 4) = "Hm"
        Form1.treinseries(57, 5) = "Hmh"
        Form1.treinseries(57, 6) = "Hmbv"
        Form1.treinseries(57, 7) = "Ehv"
        Form1.treinseries(57, 8) = "Ehb"
        Form1.treinseries(57, 9) = "Bet"
        Form1.treinseries(57, 10) = "Btl"
        Form1.treinseries(57, 11) = "Vg"
        Form1.treinseries(57, 12) = "Ht"

        ' Its seven stops are columns 2 to 8 of row 25 in reverse, Gdg back to Rtd, so opposite
        ' directions of a route are stored as separate rows.
        Form1.treinseries(58, 0) = "9700"
        Form1.treinseries(58, 1) = "Sprinter"
        Form1.treinseries(58, 2) = "Gdg"
        Form1.treinseries(58, 3) = "Gd"
        Form1.treinseries(58, 4) = "Nwk"
        Form1.treinseries(58, 5) = "Cps"
        Form1.treinseries(58, 6) = "Rta"
        Form1.treinseries(58, 7) = "Rtn"
        Form1.treinseries(58, 8) = "Rtd"

        ' Row 98 (19800) is this row from column 6 onward. Row 66 (14000) shares the first six
        ' stops before turning off at Nwk.
        Form1.treinseries(59, 0) = "9800"
        Form1.treinseries(59, 1) = "Sprinter"
        Form1.treinseries(59, 2) = "Ut"
        Form1.treinseries(59, 3) = "Utt"
        Form1.treinseries(59, 4) = "Vtn"
        Form1.treinseries(59, 5) = "Wd"
        Form1.treinseries(59, 6) = "Gdg"
        Form1.treinseries(59, 7) = "Gd"
        Form1.treinseries(59, 8) = "Ztmo"
        Form1.treinseries(59, 9) = "Ztm"
        Form1.treinseries(59, 10) = "Ypb"
        Form1.treinseries(59, 11) = "Vb"
        Form1.treinseries(59, 12) = "Gvc"

        ' The first five-digit series number. String comparison against the four-digit ones does
        ' not follow numeric order.
        Form1.treinseries(60, 0) = "10500"
        Form1.treinseries(60, 1) = "Intercity"
        Form1.treinseries(60, 2) = "Lw"
        Form1.treinseries(60, 3) = "Hr"
        Form1.treinseries(60, 4) = "Swk"
        Form1.treinseries(60, 5) = "Zl"

        ' Eight stops from Lw to Zl by way of Swk and Mp.
        Form1.treinseries(61, 0) = "10700"
        Form1.treinseries(61, 1) = "Intercity"
        Form1.treinseries(61, 2) = "Lw"
        Form1.treinseries(61, 3) = "Gw"
        Form1.treinseries(61, 4) = "Akm"
        Form1.treinseries(61, 5) = "Hr"
        Form1.treinseries(61, 6) = "Wv"
        Form1.treinseries(61, 7) = "Swk"
        Form1.treinseries(61, 8) = "Mp"
        Form1.treinseries(61, 9) = "Zl"

        ' Eleven stops, ending at Rsd where row 10 passes through it.
        Form1.treinseries(62, 0) = "12100"
        Form1.treinseries(62, 1) = "Sprinter"
        Form1.treinseries(62, 2) = "Vs"
        Form1.treinseries(62, 3) = "Vss"
        Form1.treinseries(62, 4) = "Mdb"
        Form1.treinseries(62, 5) = "Arn"
        Form1.treinseries(62, 6) = "Gs"
        Form1.treinseries(62, 7) = "Bzl"
        Form1.treinseries(62, 8) = "Krg"
        Form1.treinseries(62, 9) = "Kbd"
        Form1.treinseries(62, 10) = "Rb"
        Form1.treinseries(62, 11) = "Bgn"
        Form1.treinseries(62, 12) = "Rsd"

        ' Nine stops. Columns 2 to 5 equal row 60, and columns 6 to 10 equal the Amf-to-Rtd tail
        ' of row 14.
        Form1.treinseries(63, 0) = "12500"
        Form1.treinseries(63, 1) = "Intercity"
        Form1.treinseries(63, 2) = "Lw"
        Form1.treinseries(63, 3) = "Hr"
        Form1.treinseries(63, 4) = "Swk"
        Form1.treinseries(63, 5) = "Zl"
        Form1.treinseries(63, 6) = "Amf"
        Form1.treinseries(63, 7) = "Ut"
        Form1.treinseries(63, 8) = "Gd"
        Form1.treinseries(63, 9) = "Rta"
        Form1.treinseries(63, 10) = "Rtd"

        ' Thirteen stops, reaching column 14. It ends with the same Swk, Mp, Zl, Amf, Ut, Gd, Rta,
        ' Rtd as the longer rows toward Rtd.
        Form1.treinseries(64, 0) = "12700"
        Form1.treinseries(64, 1) = "Intercity"
        Form1.treinseries(64, 2) = "Lw"
        Form1.treinseries(64, 3) = "Gw"
        Form1.treinseries(64, 4) = "Akm"
        Form1.treinseries(64, 5) = "Hr"
        Form1.treinseries(64, 6) = "Wv"
        Form1.treinseries(64, 7) = "Swk"
        Form1.treinseries(64, 8) = "Mp"
        Form1.treinseries(64, 9) = "Zl"
        Form1.treinseries(64, 10) = "Amf"
        Form1.treinseries(64, 11) = "Ut"
        Form1.treinseries(64, 12) = "Gd"
        Form1.treinseries(64, 13) = "Rta"
        Form1.treinseries(64, 14) = "Rtd"

        ' Six stops from Bd to Ht, passing Tbu before Tb, the reverse of row 36's Tb then Tbu.
        Form1.treinseries(65, 0) = "13600"
        Form1.treinseries(65, 1) = "Sprinter"
        Form1.treinseries(65, 2) = "Bd"
        Form1.treinseries(65, 3) = "Gz"
        Form1.treinseries(65, 4) = "Tbr"
        Form1.treinseries(65, 5) = "Tbu"
        Form1.treinseries(65, 6) = "Tb"
        Form1.treinseries(65, 7) = "Ht"

        ' Eleven stops. The first six match row 59, and from Gdg on the list is row 58 exactly.
        Form1.treinseries(66, 0) = "14000"
        Form1.treinseries(66, 1) = "Stoptrein"
        Form1.treinseries(66, 2) = "Ut"
        Form1.treinseries(66, 3) = "Utt"
        Form1.treinseries(66, 4) = "Vtn"
        Form1.treinseries(66, 5) = "Wd"
        Form1.treinseries(66, 6) = "Gdg"
        Form1.treinseries(66, 7) = "Gd"
        Form1.treinseries(66, 8) = "Nwk"
        Form1.treinseries(66, 9) = "Cps"
        Form1.treinseries(66, 10) = "Rta"
        Form1.treinseries(66, 11) = "Rtn"
        Form1.treinseries(66, 12) = "Rtd"

        ' Rtd and Vdg only. Both are also stops of rows 26, 27 and 86, so a pair search finds this
        ' short row alongside those.
        Form1.treinseries(67, 0) = "14100"
        Form1.treinseries(67, 1) = "Sprinter"
        Form1.treinseries(67, 2) = "Rtd"
        Form1.treinseries(67, 3) = "Vdg"

        ' The same list as row 30 with Hks added at column 6, so its last stop sits at column 9
        ' rather than 8.
        Form1.treinseries(68, 0) = "14500"
        Form1.treinseries(68, 1) = "Intercity"
        Form1.treinseries(68, 2) = "Asd"
        Form1.treinseries(68, 3) = "Ass"
        Form1.treinseries(68, 4) = "Hn"
        Form1.treinseries(68, 5) = "Hnk"
        Form1.treinseries(68, 6) = "Hks"
        Form1.treinseries(68, 7) = "Bkg"
        Form1.treinseries(68, 8) = "Bkf"
        Form1.treinseries(68, 9) = "Ekz"

        Form1.treinseries(69, 0) = "14600"
        Form1.treinseries(69, 1) = "Sprinter"
        Form1.treinseries(69, 2) = "Asd"
        Form1.treinseries(69, 3) = "Ass"
        Form1.treinseries(69, 4) = "Zd"
        Form1.treinseries(69, 5) = "Kbw"
        Form1.treinseries(69, 6) = "Kzd"
        Form1.treinseries(69, 7) = "Wm"
        Form1.treinseries(69, 8) = "Kma"
        Form1.treinseries(69, 9) = "Utg"

        ' Eight stops. Columns 4 to 9 equal the same columns of row 42.
        Form1.treinseries(70, 0) = "16000"
        Form1.treinseries(70, 1) = "Sprinter"
        Form1.treinseries(70, 2) = "Ht"
        Form1.treinseries(70, 3) = "Zbm"
        Form1.treinseries(70, 4) = "Gdm"
        Form1.treinseries(70, 5) = "Cl"
        Form1.treinseries(70, 6) = "Htnc"
        Form1.treinseries(70, 7) = "Htn"
        Form1.treinseries(70, 8) = "Utl"
        Form1.treinseries(70, 9) = "Ut"

        ' Row 48 minus its first stop, with every code moved one column left, so it ends at column
        ' 10.
        Form1.treinseries(71, 0) = "17400"
        Form1.treinseries(71, 1) = "Sprinter"
        Form1.treinseries(71, 2) = "Vndc"
        Form1.treinseries(71, 3) = "Vndw"
        Form1.treinseries(71, 4) = "Mrn"
        Form1.treinseries(71, 5) = "Db"
        Form1.treinseries(71, 6) = "Bnk"
        Form1.treinseries(71, 7) = "Ut"
        Form1.treinseries(71, 8) = "Utzl"
        Form1.treinseries(71, 9) = "Mas"
        Form1.treinseries(71, 10) = "Bkl"

        ' Five stops from Zp to Apd.
        Form1.treinseries(72, 0) = "17800"
        Form1.treinseries(72, 1) = "Sprinter"
        Form1.treinseries(72, 2) = "Zp"
        Form1.treinseries(72, 3) = "Vem"
        Form1.treinseries(72, 4) = "Kbk"
        Form1.treinseries(72, 5) = "Apdm"
        Form1.treinseries(72, 6) = "Apd"

        ' A four-stop Stoptrein ending at Zl.
        Form1.treinseries(73, 0) = "17900"
        Form1.treinseries(73, 1) = "Stoptrein"
        Form1.treinseries(73, 2) = "Nvdw"
        Form1.treinseries(73, 3) = "Rat"
        Form1.treinseries(73, 4) = "Hno"
        Form1.treinseries(73, 5) = "Zl"

        Form1.treinseries(74, 0) = "19500"
        Form1.treinseries(74, 1) = "Sprinter"
        Form1.treinseries(74, 2) = "Gd"
        Form1.treinseries(74, 3) = "Wad"
        Form1.treinseries(74, 4) = "Wadn"
        Form1.treinseries(74, 5) = "Bsk"
        Form1.treinseries(74, 6) = "Apn"
        Form1.treinseries(74, 7) = "Ldl"
        Form1.treinseries(74, 8) = "Ledn"

        ' Three stops. Odz and Hgl also lie on row 96, with Hglo between them there.
        Form1.treinseries(75, 0) = "20100"
        Form1.treinseries(75, 1) = "Stoptrein"
        Form1.treinseries(75, 2) = "Bh"
        Form1.treinseries(75, 3) = "Odz"
        Form1.treinseries(75, 4) = "Hgl"

        ' Same four stops as rows 78 and 89. The three rows differ only in column 0.
        Form1.treinseries(76, 0) = "20500"
        Form1.treinseries(76, 1) = "Intercity"
        Form1.treinseries(76, 2) = "Ut"
        Form1.treinseries(76, 3) = "Gd"
        Form1.treinseries(76, 4) = "Rta"
        Form1.treinseries(76, 5) = "Rtd"

        ' Two stops. Both are end points of row 46.
        Form1.treinseries(77, 0) = "20800"
        Form1.treinseries(77, 1) = "Intercity"
        Form1.treinseries(77, 2) = "Hrl"
        Form1.treinseries(77, 3) = "Std"

        Form1.treinseries(78, 0) = "21700"
        Form1.treinseries(78, 1) = "Intercity"
        Form1.treinseries(78, 2) = "Ut"
        Form1.treinseries(78, 3) = "Gd"
        Form1.treinseries(78, 4) = "Rta"
        Form1.treinseries(78, 5) = "Rtd"

        ' Two stops, ending at Ut.
        Form1.treinseries(79, 0) = "28300"
        Form1.treinseries(79, 1) = "Stoptrein"
        Form1.treinseries(79, 2) = "Utm"
        Form1.treinseries(79, 3) = "Ut"

        ' Six stops. Row 81 (31400) is its last three, Bnc, Bnn, Amf.
        Form1.treinseries(80, 0) = "31300"
        Form1.treinseries(80, 1) = "Stoptrein"
        Form1.treinseries(80, 2) = "Ed"
        Form1.treinseries(80, 3) = "Edc"
        Form1.treinseries(80, 4) = "Ltn"
        Form1.treinseries(80, 5) = "Bnc"
        Form1.treinseries(80, 6) = "Bnn"
        Form1.treinseries(80, 7) = "Amf"

        Form1.treinseries(81, 0) = "31400"
        Form1.treinseries(81, 1) = "Stoptrein"
        Form1.treinseries(81, 2) = "Bnc"
        Form1.treinseries(81, 3) = "Bnn"
        Form1.treinseries(81, 4) = "Amf"

        ' Fifteen stops in columns 2 to 16. Row 83 picks out Hrl, Vk, Mes, Mt from this list,
        ' keeping their order.
        Form1.treinseries(82, 0) = "32000"
        Form1.treinseries(82, 1) = "Stoptrein"
        Form1.treinseries(82, 2) = "Krd"
        Form1.treinseries(82, 3) = "Cvm"
        Form1.treinseries(82, 4) = "Egh"
        Form1.treinseries(82, 5) = "Lg"
        Form1.treinseries(82, 6) = "Hrlk"
        Form1.treinseries(82, 7) = "Hrl"
        Form1.treinseries(82, 8) = "Hrlw"
        Form1.treinseries(82, 9) = "Vdl"
        Form1.treinseries(82, 10) = "Kmr"
        Form1.treinseries(82, 11) = "Sog"
        Form1.treinseries(82, 12) = "Vk"
        Form1.treinseries(82, 13) = "Sgl"
        Form1.treinseries(82, 14) = "Mes"
        Form1.treinseries(82, 15) = "Mt"
        Form1.treinseries(82, 16) = "Mtr"

        Form1.treinseries(83, 0) = "32100"
        Form1.treinseries(83, 1) = "Sneltrein"
        Form1.treinseries(83, 2) = "Hrl"
        Form1.treinseries(83, 3) = "Vk"
        Form1.treinseries(83, 4) = "Mes"
        Form1.treinseries(83, 5) = "Mt"

        ' Row 84 is filled after row 83 (32100) though its number is lower. The row index
        ' therefore gives no ordering by series number, and any search must scan every row.
        Form1.treinseries(84, 0) = "14400"
        Form1.treinseries(84, 1) = "Stoptrein"
        Form1.treinseries(84, 2) = "Zvt"
        Form1.treinseries(84, 3) = "Ovn"
        Form1.treinseries(84, 4) = "Hlm"

        ' Nine stops. The first two match row 8 and the last is Nm.
        Form1.treinseries(85, 0) = "32300"
        Form1.treinseries(85, 1) = "Stoptrein"
        Form1.treinseries(85, 2) = "Vl"
        Form1.treinseries(85, 3) = "Br"
        Form1.treinseries(85, 4) = "Vry"
        Form1.treinseries(85, 5) = "Vlb"
        Form1.treinseries(85, 6) = "Bmr"
        Form1.treinseries(85, 7) = "Ck"
        Form1.treinseries(85, 8) = "Mmlh"
        Form1.treinseries(85, 9) = "Nmh"
        Form1.treinseries(85, 10) = "Nm"

        ' The same ten stops as row 26, written a second time under another series number.
        Form1.treinseries(86, 0) = "14200"
        Form1.treinseries(86, 1) = "Sprinter"
        Form1.treinseries(86, 2) = "Rtd"
        Form1.treinseries(86, 3) = "Sdm"
        Form1.treinseries(86, 4) = "Nwl"
        Form1.treinseries(86, 5) = "Vdo"
        Form1.treinseries(86, 6) = "Vdg"
        Form1.treinseries(86, 7) = "Vdw"
        Form1.treinseries(86, 8) = "Mss"
        Form1.treinseries(86, 9) = "Msw"
        Form1.treinseries(86, 10) = "Hld"
        Form1.treinseries(86, 11) = "Hlds"

        ' Three stops equal to the last three of row 74.
        Form1.treinseries(87, 0) = "18800"
        Form1.treinseries(87, 1) = "Sprinter"
        Form1.treinseries(87, 2) = "Apn"
        Form1.treinseries(87, 3) = "Ldl"
        Form1.treinseries(87, 4) = "Ledn"

        ' The first five stops of row 63 reversed, from Amf back to Lw. Like rows 25 and 58, it
        ' stores the opposite direction as its own row.
        Form1.treinseries(88, 0) = "22400"
        Form1.treinseries(88, 1) = "Intercity"
        Form1.treinseries(88, 2) = "Amf"
        Form1.treinseries(88, 3) = "Zl"
        Form1.treinseries(88, 4) = "Swk"
        Form1.treinseries(88, 5) = "Hr"
        Form1.treinseries(88, 6) = "Lw"

        Form1.treinseries(89, 0) = "22700"
        Form1.treinseries(89, 1) = "Intercity"
        Form1.treinseries(89, 2) = "Ut"
        Form1.treinseries(89, 3) = "Gd"
        Form1.treinseries(89, 4) = "Rta"
        Form1.treinseries(89, 5) = "Rtd"

        ' Four stops. Row 91 (30700) begins with the same four and carries on for four more.
        Form1.treinseries(90, 0) = "30500"
        Form1.treinseries(90, 1) = "Stoptrein"
        Form1.treinseries(90, 2) = "Ah"
        Form1.treinseries(90, 3) = "Ahp"
        Form1.treinseries(90, 4) = "Dvn"
        Form1.treinseries(90, 5) = "Zv"

        ' Eight stops. Its columns 2 to 9 appear reversed as columns 6 to 13 of row 93.
        Form1.treinseries(91, 0) = "30700"
        Form1.treinseries(91, 1) = "Stoptrein"
        Form1.treinseries(91, 2) = "Ah"
        Form1.treinseries(91, 3) = "Ahp"
        Form1.treinseries(91, 4) = "Dvn"
        Form1.treinseries(91, 5) = "Zv"
        Form1.treinseries(91, 6) = "Did"
        Form1.treinseries(91, 7) = "Wl"
        Form1.treinseries(91, 8) = "Dtch"
        Form1.treinseries(91, 9) = "Dtc"

        ' Six stops from Ww to Zp.
        Form1.treinseries(92, 0) = "30800"
        Form1.treinseries(92, 1) = "Stoptrein"
        Form1.treinseries(92, 2) = "Ww"
        Form1.treinseries(92, 3) = "Www"
        Form1.treinseries(92, 4) = "Ltv"
        Form1.treinseries(92, 5) = "Rl"
        Form1.treinseries(92, 6) = "Vd"
        Form1.treinseries(92, 7) = "Zp"

        ' Twelve stops from Ww to Ah. From column 6 it is row 91's route in reverse, Dtc back to
        ' Ah.
        Form1.treinseries(93, 0) = "30900"
        Form1.treinseries(93, 1) = "Stoptrein"
        Form1.treinseries(93, 2) = "Ww"
        Form1.treinseries(93, 3) = "Atn"
        Form1.treinseries(93, 4) = "Vsv"
        Form1.treinseries(93, 5) = "Tbg"
        Form1.treinseries(93, 6) = "Dtc"
        Form1.treinseries(93, 7) = "Dtch"
        Form1.treinseries(93, 8) = "Wl"
        Form1.treinseries(93, 9) = "Did"
        Form1.treinseries(93, 10) = "Zv"
        Form1.treinseries(93, 11) = "Dvn"
        Form1.treinseries(93, 12) = "Ahp"
        Form1.treinseries(93, 13) = "Ah"

        Form1.treinseries(94, 0) = "14700"
        Form1.treinseries(94, 1) = "Sprinter"
        Form1.treinseries(94, 2) = "Utg"
        Form1.treinseries(94, 3) = "Kma"
        Form1.treinseries(94, 4) = "Wm"
        Form1.treinseries(94, 5) = "Kzd"
        Form1.treinseries(94, 6) = "Kbw"
        Form1.treinseries(94, 7) = "Zd"
        Form1.treinseries(94, 8) = "Asd"

        ' Row 37's stops with Hlms inserted after Hlm, so the row ends at column 7.
        Form1.treinseries(95, 0) = "15400"
        Form1.treinseries(95, 1) = "Sprinter"
        Form1.treinseries(95, 2) = "Zvt"
        Form1.treinseries(95, 3) = "Ovn"
        Form1.treinseries(95, 4) = "Hlm"
        Form1.treinseries(95, 5) = "Hlms"
        Form1.treinseries(95, 6) = "Ass"
        Form1.treinseries(95, 7) = "Asd"

        ' Seven stops from Odz to Zp, passing Hgl as row 75 does.
        Form1.treinseries(96, 0) = "31200"
        Form1.treinseries(96, 1) = "Stoptrein"
        Form1.treinseries(96, 2) = "Odz"
        Form1.treinseries(96, 3) = "Hglo"
        Form1.treinseries(96, 4) = "Hgl"
        Form1.treinseries(96, 5) = "Dnd"
        Form1.treinseries(96, 6) = "Go"
        Form1.treinseries(96, 7) = "Lc"
        Form1.treinseries(96, 8) = "Zp"

        ' Nine stops from Gdm to Ddr. Gdm is also a stop in rows 42 and 70.
        Form1.treinseries(97, 0) = "36700"
        Form1.treinseries(97, 1) = "Stoptrein"
        Form1.treinseries(97, 2) = "Gdm"
        Form1.treinseries(97, 3) = "Bsd"
        Form1.treinseries(97, 4) = "Ldm"
        Form1.treinseries(97, 5) = "Akl"
        Form1.treinseries(97, 6) = "Gr"
        Form1.treinseries(97, 7) = "Gnd"
        Form1.treinseries(97, 8) = "Sdt"
        Form1.treinseries(97, 9) = "Ddrs"
        Form1.treinseries(97, 10) = "Ddr"

        ' Row 98 is the highest row index written, which sets the array's first upper bound at 98
        ' or more. Its stops equal row 59 from Gdg on.
        Form1.treinseries(98, 0) = "19800"
        Form1.treinseries(98, 1) = "Sprinter"
        Form1.treinseries(98, 2) = "Gdg"
        Form1.treinseries(98, 3) = "Gd"
        Form1.treinseries(98, 4) = "Ztmo"
        Form1.treinseries(98, 5) = "Ztm"
        Form1.treinseries(98, 6) = "Ypb"
        Form1.treinseries(98, 7) = "Vb"
        Form1.treinseries(98, 8) = "Gvc"

    End Sub

End Module
