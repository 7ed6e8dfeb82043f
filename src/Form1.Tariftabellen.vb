Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Zustand der Berechnung, gelesen und geschrieben von Button3_Click, Kindergeld, ausgabe,
    ' tarifrechnung und rechnen.
    Private j, jret, i, kiwahl As Integer
    ''' <summary>
    ''' Currency suffix, " DM" or " EURO"; ausgabe appends it to every result box after a space.
    ''' </summary>
    Private waehr As String
    Private zve, prog_zve, aoE, gew_zve, brutto_zve, brutto, euro, proz, zkf, Kinderfreibetrag As Double
    Private a, m, c6, c7, c_g, c_s, k6, k7, k_g, k_s, e6, e7 As Double
    ''' <summary>
    ''' res1 and res2 hold the single and splitting tax from the latest tarifrechnung call, and each
    ''' ss_ value is such a tax divided by the zve it came from.
    ''' </summary>
    Private ss_g, ss_s, ss_g_p, ss_s_p, ss_g_k, ss_s_k, kig_rest, kis_rest, zve_RR, zve_r, res1, res2 As Double
    Private solbas, kigeld, gst, gsol, gki, spst, spsol, spki, gstw, spstw As Double
    Private x, y, z, zson, c9, c10, result, gew_zve_st As Double

    ' Tariftabellen nach § 32a EStG (Grundtabelle), Index j:
    ' 0 = 1999, 1 = 2000, 2 = 2001 (DM), 3 = 2002, 4 = 2003 (= 2002), 5 = 2004, 6 = 2005,
    ' 7 = 2009, 8 = 2010, 9 = 2013
    Private teiler() As Double = {54, 54, 54, 36, 36, 1, 1, 1, 1, 1}
    ''' <summary>
    ''' Added after zve is rounded down to a multiple of teiler(j): for index 3, zve 7236 gives 7236
    ''' + 18 = 7254.
    ''' </summary>
    Private adder() As Double = {0, 0, 27, 18, 18, 0, 0, 0, 0, 0}
    ''' <summary>
    ''' Between anfst and midst, c9 = floor((y1·y + yzahl)·y) with y = (x − ztausy)/10000; index 3
    ''' and x 7254 give 10.
    ''' </summary>
    Private anfst() As Double = {13067, 13499, 14093, 7235, 7235, 7664, 7664, 7834, 8004, 8130}
    Private ztausy() As Double = {13014, 13446, 14040, 7200, 7200, 7664, 7664, 7834, 8004, 8130}
    Private y1() As Double = {350.35, 262.76, 387.89, 768.85, 768.85, 793.1, 883.74, 939.68, 912.17, 933.7}
    Private yzahl() As Double = {2390, 2290, 1990, 1990, 1990, 1600, 1500, 1400, 1400, 1400}
    Private midst() As Double = {66365, 17495, 18089, 9251, 9251, 12739, 12739, 13139, 13469, 13469}
    Private ztausx() As Double = {66312, 17442, 18036, 9216, 9216, 12739, 12739, 13139, 13469, 13469}
    ''' <summary>
    ''' Between midst and endst the tax is floor((z1·z + zzahl1)·z + zzahl2) with z = (x −
    ''' ztausx)/10000; index 9 and x 50000 give 12823.
    ''' </summary>
    Private z1() As Double = {151.93, 133.74, 142.49, 278.65, 278.65, 265.78, 228.74, 228.74, 228.74, 228.74}
    Private zzahl1() As Double = {3669, 2500, 2300, 2300, 2300, 2405, 2397, 2397, 2397, 2397}
    Private zzahl2() As Double = {16637, 957, 857, 432, 432, 1016, 989, 1007, 1038, 1014}
    Private endst() As Double = {120041, 114695, 107567, 55007, 55007, 52151, 52151, 52551, 52881, 52881}
    ''' <summary>
    ''' Above endst the tax is floor(x1·x − xzahl); index 9 and x 100000 give 33804.
    ''' </summary>
    Private x1() As Double = {0.53, 0.51, 0.485, 0.485, 0.485, 0.45, 0.42, 0.42, 0.42, 0.42}
    Private xzahl() As Double = {22886, 20575, 19299, 9872, 9872, 8845, 7914, 8064, 8172, 8196}

End Class
