' Provides helpers for license-key checks: SegmentValue turns hex text into an integer, CRC folds
' bytes into a 16-bit CRC-CCITT value that can be chained across buffers through InputCrc, HexWORD
' formats a value as lowercase hex after a prefix, and ExeIsPatched compares a file's stored PE
' header checksum with a freshly computed one.
Option Explicit On

Friend Class LicenseKey

    Private Const Module_Renamed As String = "LicenseKey"

    Private Structure TBits
        Dim iWord1 As Byte
        Dim iBit1 As Byte
        Dim iWord2 As Byte
        Dim iBit2 As Byte
    End Structure

    Private m_Bits() As TBits
    Private m_nSwaps As Integer

    Private Enum Segments
        iProdCode
        iExpire
        iUserData
        iCRC
        iCRC2
    End Enum

    Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByRef lpDest As Integer, ByRef lpSource As Integer, ByVal nBytes As Integer)

    Private Function SegmentValue(ByVal HexString As String) As Integer
        Dim Temp(3) As Byte
        Dim Job As Integer, nChar As Integer, nBytes As Integer

        ' Only even-length strings of at most eight hex digits, four bytes, are parsed; any other
        ' length leaves the result 0.
        If Len(HexString) Mod 2 = 0 Then
            If Len(HexString) <= 8 Then
                ' Pairs are read from the right, so "1A2B" puts &H2B in Temp(0) and &H1A in
                ' Temp(1).
                For Job = Len(HexString) To 1 Step -2
                    Temp(nChar) = CByte("&H" & Mid(HexString, Job - 1, 2))
                    nChar = nChar + 1
                Next
                CopyMemory(nBytes, Temp(0), 4)
            End If
        End If

        SegmentValue = nBytes
    End Function

    Private Function CRC(ByRef Buffer() As Byte, Optional ByRef InputCrc As Integer = 0) As Integer
        Dim DevBit As Integer
        Dim TempCrc As Integer
        Dim Index As Integer
        Dim Job As Integer

        On Error GoTo OnError

        TempCrc = InputCrc

        For Index = LBound(Buffer) To UBound(Buffer)
            For Job = 0 To 7
                ' DevBit is nonzero when the CRC's top bit differs from the data bit; data bits
                ' are taken lowest first, 2 ^ 0 up to 2 ^ 7.
                DevBit = CInt(CBool(TempCrc And 32768) <> CBool(Buffer(Index) And CInt(2 ^ Job)))
                ' Masking to 15 bits before doubling keeps TempCrc within 16 bits.
                TempCrc = CShort(TempCrc And 32767) * 2
                If DevBit Then TempCrc = TempCrc Xor 4129 'CRC_CCITT
            Next Job
        Next Index

        CRC = CInt(TempCrc)

        Exit Function
        Resume
OnError:
        System.Diagnostics.Debug.Assert(False, "")
        CRC = CInt(TempCrc)
    End Function

    Private Function HexWORD(ByVal WORD As Integer, Optional ByVal Prefix As String = "") As String
        Dim BYTES(2) As Byte
        Dim Job As Integer

        CopyMemory(BYTES(1), WORD, 2)
        HexWORD = Prefix

        ' Walks BYTES from index 2 down to 0, padding each byte to two digits, so the text is
        ' Prefix plus six hex characters; a byte of &HA becomes "0a".
        For Job = UBound(BYTES) To LBound(BYTES) Step -1
            If Len(Hex(BYTES(Job))) = 1 Then
                HexWORD = HexWORD & "0" & LCase(Hex(BYTES(Job)))
            Else
                HexWORD = HexWORD & LCase(Hex(BYTES(Job)))
            End If
        Next Job
    End Function
    Private Enum MapFileChecksumErrors
        CHECKSUM_SUCCESS
        CHECKSUM_OPEN_FAILURE
        CHECKSUM_MAP_FAILURE
        CHECKSUM_MAPVIEW_FAILURE
        CHECKSUM_UNICODE_FAILURE
    End Enum

    Private Declare Function MapFileAndCheckSumA Lib "IMAGEHLP.DLL" (ByRef FileName As String, ByRef HeaderSum As Integer, ByRef CheckSum As Integer) As Integer

    Friend Function ExeIsPatched(ByVal FilePath As String) As Boolean
        Dim RC As Integer, CheckSum As Integer, HeaderSum As Integer

        RC = MapFileAndCheckSumA(FilePath, HeaderSum, CheckSum)
        If RC = MapFileChecksumErrors.CHECKSUM_SUCCESS Then
            ' A zero header checksum means none is stored, so only a nonzero stored value that
            ' differs counts as patched; a failed call returns False.
            If HeaderSum <> 0 And HeaderSum <> CheckSum Then ExeIsPatched = True
        End If
    End Function

End Class
