''' <summary>
''' Holds the program-wide prices, intermediate results and percentage rates as shared fields, along
''' with a helper that splits a total into per-element amounts.
''' </summary>
Module Module1

    ''' <summary>
    ''' Summarinok, dostavka, moskitka and ogranichitel are the prices that Form3 shows, edits and
    ''' saves to files.
    ''' </summary>
    Public Summarinok As Integer
    Public moskitka As Integer
    Public ogranichitel As Integer
    Public Chtuk_moskitka As Integer
    Public dostavka As Integer
    Public FURNITURA As Integer

    Public Ocnodver As Double
    Public Ocno2dver As Double
    Public Ocno1 As Double
    Public OcnodverS As Double
    Public OcnodverP As Double
    Public Ocno2dverS As Double
    Public Ocno2dverP As Double
    Public SaveText As String
    Public spravka As String
    Public Szena1mk As Double
    Public Pzena1mp As Double
    Public S As Double
    Public P As Double


    Public Itogo As Double

    Public ocnomontach As Double
    Public ocnodemontach As Double
    Public otlif As Double
    Public otcosinaruchie As Double
    Public uborcamusora As Double
    Public zapenitabris As Double
    Public otcjsivnutrennie As Double
    Public podoconnik As Double
    Public nalichnic_Zavorit As Double
    Public Podpodoconnaya_Planca As Double
    Public Pomit_Ocno As Double

    Public Itog_summa_po_elementam As Double

    ''' <summary>
    ''' The eleven rates below add up to 197, so dividing each by this value turns it into a
    ''' percentage, and the eleven shares together equal the whole total.
    ''' </summary>
    Public Const Odin_Prjzent As Double = 1.97
    Public Function PoElementam(ByVal Itogo As Double, ByVal konstanta As Byte) As Double
        ' For example, Itogo 1000 and konstanta 26 give 10 × (26 / 1.97) ≈ 131.98; konstanta is
        ' widened to Double, so no Byte overflow occurs.
        PoElementam = (Itogo / 100) * (konstanta / Odin_Prjzent)
    End Function
    ''' <summary>
    ''' The rates below are Byte, so each must stay within 0 to 255; Form1's calculation passes each
    ''' as the konstanta argument of PoElementam.
    ''' </summary>
    Public Const Const_ocnomontach As Byte = 26
    Public Const Const_ocnodemontach As Byte = 20
    Public Const Const_otlif As Byte = 5
    Public Const Const_otcosinaruchie As Byte = 17
    Public Const Const_uborcamusora As Byte = 20
    Public Const Const_zapenitabris As Byte = 15
    Public Const Const_otcjsivnutrennie As Byte = 54
    Public Const Const_podoconnik As Byte = 17
    Public Const Const_nalichnic_Zavorit As Byte = 10
    Public Const Const_Podpodoconnaya_Planca As Byte = 5
    Public Const Const_Pomit_Ocno As Byte = 8
End Module
