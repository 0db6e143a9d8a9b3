''' <summary>
''' Builds a key string from a user name and password in a numeric, alphanumeric or hex format
''' chosen by kType. A permutation table is built first, and for the two character formats a map
''' from values to characters is laid over it. Name and password characters are then folded into
''' small arrays whose sums give an offset, and sixteen values derived from these are written out as
''' characters or hex pairs. All working state is held in module fields shared between calls.
''' </summary>
Friend Module modKeyGen
    Public Enum KeyType As Integer
        NumericKey
        AlphaNumericKey
        HexKey
    End Enum
    Private ChrMap(512) As Integer
    Private XOrKey(16) As Integer
    Private SwapBox(512) As Integer
    Private NameArr(16) As Integer
    Private PwdArr(16) As Integer
    Private NameLength As Integer
    Private PwdLength As Integer
    Private KeyPtr As Integer
    Private SpacePtr As Integer
    Private NameOffset As Integer
    Private PwdOffset As Integer
    Private TotOffset As Integer

    Private Const NameXOr As Integer = 18
    Private Const PwdXOr As Integer = 25
    Private Const ChrMapOffset As Integer = 0
    Private Const ChrLowerLimit As Integer = 65
    Private Const NumLowerLimit As Integer = 48

    Private i As Integer
    Private NamePtr As Integer
    Private ChrPtr As Integer
    Private ChrFlip As Boolean
    Private SBoxVal As Integer
    Private tmpSBoxVal As Integer
    Private GenVal As Integer
    Private GenKey As String

    Public Function KeyGen(ByVal UserName As String, ByVal Password As String, ByVal kType As Integer) As String

        NameLength = UserName.Length
        PwdLength = Password.Length
        XOrKey(1) = 46
        XOrKey(2) = 89
        XOrKey(3) = 142
        XOrKey(4) = 63
        XOrKey(5) = 231
        XOrKey(6) = 32
        XOrKey(7) = 129
        XOrKey(8) = 51
        XOrKey(9) = 28
        XOrKey(10) = 97
        XOrKey(11) = 248
        XOrKey(12) = 41
        XOrKey(13) = 136
        XOrKey(14) = 53
        XOrKey(15) = 78
        XOrKey(16) = 164

        SBoxVal = 0
        For i = 0 To 512
            SwapBox(i) = i
        Next i
        ' SBoxVal stays in 0..255, so each swap pairs i with a low slot, and SwapBox remains a
        ' permutation of 0..512. For example, the partner slots for i = 1, 2, 3 are 1, 3 and 6.
        For i = 0 To 512
            SBoxVal = (ChrMapOffset + SBoxVal + i) Mod 256
            tmpSBoxVal = SwapBox(i)
            SwapBox(i) = SwapBox(SBoxVal)
            SwapBox(SBoxVal) = tmpSBoxVal
        Next i

        Select Case kType
            Case KeyType.NumericKey
                'Generate a purely numeric key
                NamePtr = 0
                ' Because SwapBox is a permutation, every ChrMap slot from 0 to 512 receives one
                ' digit code from 48 to 57, cycling '0' to '9'.
                For i = 0 To 512
                    ChrMap(SwapBox(i)) = NumLowerLimit + NamePtr
                    NamePtr = NamePtr + 1
                    If NamePtr = 10 Then NamePtr = 0
                Next i
                GenKey = Space(16)

            Case KeyType.AlphaNumericKey
                NamePtr = 0
                ChrPtr = 0
                ChrFlip = False
                ' Letters and digits alternate: even i takes the next of 'A'..'Z' and odd i takes
                ' the next of '0'..'9'.
                For i = 0 To 512
                    If ChrFlip Then
                        ChrMap(SwapBox(i)) = NumLowerLimit + NamePtr
                        NamePtr = NamePtr + 1
                        If NamePtr = 10 Then NamePtr = 0
                        ChrFlip = False
                    Else
                        ChrMap(SwapBox(i)) = ChrLowerLimit + ChrPtr
                        ChrPtr = ChrPtr + 1
                        If ChrPtr = 26 Then ChrPtr = 0
                        ChrFlip = True
                    End If
                Next i
                GenKey = Space(16)

            Case KeyType.HexKey
                ' ChrMap is not filled for hex; 24 characters hold five dash-separated groups of
                ' four hex digits.
                GenKey = Space(24)

        End Select

        KeyPtr = 1
        ' Characters land in slots 1..8 in turn, and KeyPtr carries over, so after a
        ' three-character name the password starts at slot 4.
        For i = 1 To NameLength
            NameArr(KeyPtr) = (NameArr(KeyPtr) + Asc(Mid(UserName, i, 1))) Xor NameXOr
            NameOffset = NameOffset + NameArr(KeyPtr)
            KeyPtr = KeyPtr + 1
            If KeyPtr = 9 Then KeyPtr = 1
        Next i

        For i = 1 To PwdLength
            PwdArr(KeyPtr) = (PwdArr(KeyPtr) + Asc(Mid(Password, i, 1))) Xor PwdXOr
            PwdOffset = PwdOffset + PwdArr(KeyPtr)
            KeyPtr = KeyPtr + 1
            If KeyPtr = 9 Then KeyPtr = 1
        Next i

        TotOffset = (NameOffset + PwdOffset) Mod 512
        KeyPtr = 1
        SpacePtr = 1
        For i = 1 To 16
            'note that the key can only contain 64^16 (10^28)products -
            'thus breaking the golden rule that only 50% of the total key
            'space should ever be used in a product
            PwdArr(i) = PwdArr(i) Xor XOrKey(i)
            ' For non-negative arrays, both the Mod result and TotOffset lie in 0..511, so GenVal
            ' is also 0..511 and is a valid ChrMap index. For example, 600 Mod 512 = 88 and |88 -
            ' 100| = 12, which is written as "0C".
            GenVal = Math.Abs((NameArr(i) Xor PwdArr(i)) Mod 512 - TotOffset)

            If kType = KeyType.HexKey Then
                If GenVal < 16 Then
                    ' From 256 upward Hex gives three digits, and Mid writes only the first two.
                    Mid(GenKey, KeyPtr, 2) = ("0" & Hex(GenVal))
                Else
                    Mid(GenKey, KeyPtr, 2) = Hex(GenVal)
                End If
                ' Each second pair is followed by a dash while KeyPtr < 22. At pair ten, KeyPtr
                ' reaches 25, which ends the loop.
                If SpacePtr = 2 And KeyPtr < 22 Then
                    KeyPtr = KeyPtr + 1
                    Mid(GenKey, KeyPtr + 1, 1) = "-"
                End If
                KeyPtr = KeyPtr + 2
                SpacePtr = SpacePtr + 1
                If SpacePtr = 3 Then SpacePtr = 1
                If KeyPtr > 24 Then Exit For
            Else
                Mid(GenKey, i, 1) = Chr(ChrMap(GenVal))
            End If
        Next i

        KeyGen = GenKey
    End Function
End Module
