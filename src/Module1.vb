''' <summary>
''' Holds program-wide public state with no logic: scalar fields plus byte arrays of 41 elements
''' (indices 0–40) and 5 elements (0–4).
''' </summary>
Module Module1

    Public banka As Integer
    Public jmeno_portu As String
    Public rychlost_portu As String
    Public kapacita As Byte
    Public kapacita2 As Byte
    Public indukcnost As Byte
    Public inductance(40) As Byte
    Public capacity(40) As Byte
    Public capacity2(40) As Byte
    Public nula(4) As Byte
    Public bajts(4) As Byte

End Module
