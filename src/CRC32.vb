Imports System.IO

Public Class CRC32

    'instantiate the array containing CRC-32 table entries
    Private crc32Table() As Integer
    Private Const BUFFER_SIZE As Integer = 1024
    'instantiate the CRC-32 table
    'ordered by 8 bits, from lowest to highest
    'this is the main difference between big-endian and little-endian CRCs
    '(here, little-endian)
    'so most significant byte is used first for indexing the array of constants

    'use a 33-bit polynomial (not counting MSB)
    'Polynomial used in this method of CRC-32, in binary is
    '100000100110000010001110110110111

    'CRC-32 polynomial is moved to a 32-bit variable
    '00000100110000010001110110110111
    'And bit-reversed to this (see leftmost bit is now rightmost,
    'and so forth:
    '11101101101110001000001100100000
    '32 bit unsigned binary number indicates the the above
    'CRC-32 polynomial (except for the assumed MSB, bit #33 set to "1")
    '(ed b8 83 20)
    '(this variable represents the reversed polynomial in the code)


    'Calculates the checksum of "stream"
    Public Function GetCrc32(ByRef stream As Stream) As Integer
        ' All bits set as the start value; an empty stream therefore returns Not -1 = 0.
        Dim crc32Result As Integer = &HFFFFFFFF
        Dim buffer(BUFFER_SIZE) As Byte
        Dim readSize As Integer = BUFFER_SIZE
        Dim count As Integer

        Dim i As Integer
        Dim iLookup As Integer

        ' Reads from the stream's current position to its end; the position is never reset here.
        count = stream.Read(buffer, 0, readSize)

        While (count > 0)
            For i = 0 To count - 1
                iLookup = (crc32Result And &HFF) Xor buffer(i)
                ' Clearing the low byte makes the division exact, and the mask drops the copied
                ' sign bits, giving a logical shift right by 8.
                crc32Result = ((crc32Result And &HFFFFFF00) \ &H100) And &HFFFFFF  ' nasty shr 8 with vb :/
                crc32Result = crc32Result Xor crc32Table(iLookup)
            Next
            count = stream.Read(buffer, 0, readSize)
        End While

        ' Returned as a signed Integer, so checksums with the top bit set come out negative.
        GetCrc32 = Not (crc32Result)

    End Function

    Public Sub New()

        Dim i As Integer, j As Integer
        Dim crcValue As Integer
        Dim dwPolynomial As Integer = &HEDB88320

        'stop errors by dimensioning these array (from 0 to 256)
        ReDim crc32Table(256)
        For i = 0 To 255
            crcValue = i

            For j = 8 To 1 Step -1
                If (crcValue And 1) Then
                    ' Same trick: a logical shift right by 1.
                    crcValue = ((crcValue And &HFFFFFFFE) \ &H2L) And &H7FFFFFFF
                    crcValue = crcValue Xor dwPolynomial
                Else
                    crcValue = ((crcValue And &HFFFFFFFE) \ &H2L) And &H7FFFFFFF
                End If
            Next
            crc32Table(i) = crcValue
        Next i

    End Sub
End Class
