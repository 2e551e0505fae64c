''' <summary>
''' Computes an 8-bit CRC one bit at a time, using a shift register held in oldseed.
''' calculate_CRC_loop passes each data element to seedgeneration_byte. That function feeds the
''' byte's bits, from bit 7 down to bit 0, through seedgeneration1. seedgeneration1 builds the next
''' register value from the seed_Nb_extract results, and each of those reads oldseed, currentbit and
''' one polynomial coefficient. The register, current byte and current bit are shared fields, so the
''' seed and the byte must be set before the byte step runs.
''' </summary>
Public Class seedgeneration
    ''' <summary>
    ''' oldseed is the register carried between steps and bytes. Only its bits 0 to 7 are ever read,
    ''' so results stay within 0 to 255.
    ''' </summary>
    Private oldseed, current_byte As Integer
    ''' <summary>
    ''' The pow fields are the polynomial coefficients for x^7 down to x^1, and any nonzero value
    ''' counts as a present term. currentbit is the input bit for the step in progress.
    ''' </summary>
    Public a_pow7, b_pow6, c_pow5, d_pow4, e_pow3, f_pow2, g_pow1, currentbit, newseed As Integer

    Private length_data As Integer
    Private data() As Integer

    Public Sub crc_polynomial_set(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal d As Integer, ByVal e As Integer, ByVal f As Integer, ByVal g As Integer)
        a_pow7 = a
        b_pow6 = b
        c_pow5 = c
        d_pow4 = d
        e_pow3 = e
        f_pow2 = f
        g_pow1 = g
    End Sub

    Public Sub crc_polynomial_set1()
        a_pow7 = CRCbit7
        b_pow6 = CRCbit6
        c_pow5 = CRCbit5
        d_pow4 = CRCbit4
        e_pow3 = CRCbit3
        f_pow2 = CRCbit2
        g_pow1 = CRCbit1
    End Sub

    ''' <summary>
    ''' Returns bit place of number as 0 or 1 by masking with 2^place. For example, bit_extract(5,
    ''' 2) masks with 4, 5 And 4 is 4, so it returns 1.
    ''' </summary>
    Public Function bit_extract(ByVal number As Integer, ByVal place As Integer) As Integer
        Dim pw As Integer
        pw = 2 ^ place

        If (number And pw) Then 'if bit = 1
            Return 1
        Else : Return 0 'if bit = 0
        End If

    End Function

    ''' <summary>
    ''' Shift step for bit 7: with no x^7 term, old bit 6 moves up unchanged. Otherwise it is XORed,
    ''' through the sum Mod 2, with the feedback of old bit 7 and the input bit. Bits 6 to 1 below
    ''' follow the same pattern.
    ''' </summary>
    Public Function seed_7b_extract() As Integer
        If a_pow7 = 0 Then Return bit_extract(oldseed, 6)
        Return (bit_extract(oldseed, 6) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_6b_extract() As Integer
        If b_pow6 = 0 Then Return bit_extract(oldseed, 5)
        Return (bit_extract(oldseed, 5) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_5b_extract() As Integer
        If c_pow5 = 0 Then Return bit_extract(oldseed, 4)
        Return (bit_extract(oldseed, 4) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_4b_extract() As Integer
        If d_pow4 = 0 Then Return bit_extract(oldseed, 3)
        Return (bit_extract(oldseed, 3) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_3b_extract() As Integer
        If e_pow3 = 0 Then Return bit_extract(oldseed, 2)
        Return (bit_extract(oldseed, 2) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_2b_extract() As Integer
        If f_pow2 = 0 Then Return bit_extract(oldseed, 1)
        Return (bit_extract(oldseed, 1) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seed_1b_extract() As Integer
        If g_pow1 = 0 Then Return bit_extract(oldseed, 0)
        Return (bit_extract(oldseed, 0) + bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    ''' <summary>
    ''' Bit 0 always takes the feedback alone, as the x^0 term of the polynomial.
    ''' </summary>
    Public Function seed_0b_extract() As Integer
        '---------------------------We are assuming 1 is x^0 and 0 is x^(-infinity)
        Return (bit_extract(oldseed, 7) + currentbit) Mod 2
    End Function
    Public Function seedgeneration1() As Integer
        'give new seed 
        Dim a1, b1, c1, d1, e1, f1, g1, h1 As Integer
        a1 = seed_7b_extract()
        b1 = seed_6b_extract()
        c1 = seed_5b_extract()
        d1 = seed_4b_extract()
        e1 = seed_3b_extract()
        f1 = seed_2b_extract()
        g1 = seed_1b_extract()
        h1 = seed_0b_extract()

        ' With the parameterless constructor's coefficients (x^2 and x^1 set), oldseed 128 and
        ' input bit 0 give feedback 1. Bits 2, 1 and 0 then become 1, so the result is 7.
        Return (2 ^ 7) * a1 + (2 ^ 6) * b1 + (2 ^ 5) * c1 + (2 ^ 4) * d1 + (2 ^ 3) * e1 + (2 ^ 2) * f1 + (2 ^ 1) * g1 + (2 ^ 0) * h1
    End Function
    Public Function seedgeneration_byte() As Integer
        ' Bits are fed most significant first, and each step's result becomes oldseed for the
        ' next, so the eight steps must run in this order.
        Dim i As Integer
        'take seed and bytes to generate next seed----------------------------------------------
        For i = 7 To 0 Step -1
            If i = 7 Then
                currentbit = bit_extract(current_byte, 7)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 6 Then
                currentbit = bit_extract(current_byte, 6)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 5 Then
                currentbit = bit_extract(current_byte, 5)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 4 Then
                currentbit = bit_extract(current_byte, 4)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 3 Then
                currentbit = bit_extract(current_byte, 3)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 2 Then
                currentbit = bit_extract(current_byte, 2)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 1 Then
                currentbit = bit_extract(current_byte, 1)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            ElseIf i = 0 Then
                currentbit = bit_extract(current_byte, 0)
                oldseed = oldseed
                newseed = seedgeneration1()
                oldseed = newseed
            End If

        Next
        ' After the bit 0 step this equals newseed. Bits of current_byte above bit 7 are never
        ' read.
        Return oldseed
    End Function
    Public Property OLD__SEED() As Integer
        Get
            'Return the value of the variable.
            Return oldseed
        End Get
        Set(ByVal value As Integer)
            'Do whatever is necessary here, then assign the value 
            'to the variable.
            oldseed = value
        End Set
    End Property
    Public Property CURRENT__BYTE() As Integer
        Get
            'Return the value of the variable.
            Return current_byte
        End Get
        Set(ByVal value As Integer)
            'Do whatever is necessary here, then assign the value 
            'to the variable.
            current_byte = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves data unset and length_data at 0, so calculate_CRC_loop returns the seed unchanged.
    ''' The x^2 and x^1 coefficients stay as set here unless crc_polynomial_set changes them.
    ''' </summary>
    Public Sub New()
        a_pow7 = 0
        b_pow6 = 0
        c_pow5 = 0
        d_pow4 = 0
        e_pow3 = 0
        f_pow2 = 1
        g_pow1 = 1
        oldseed = 0
        current_byte = 0
    End Sub
    Public Sub New(ByVal OLD__SEED As Integer, ByVal CURRENT__BYTE As Integer, ByVal datasent() As Integer, ByVal length_datasent As Integer)
        '---------------------------We are assuming 1 is x^0 and 0 is x^(-infinity)
        a_pow7 = 0 'Not b/c I need the 01 for CRC
        b_pow6 = 0
        c_pow5 = 0
        d_pow4 = 0
        e_pow3 = 0
        f_pow2 = 1
        g_pow1 = 1

        oldseed = OLD__SEED
        current_byte = CURRENT__BYTE
        ' Overwrites the coefficients assigned just above with the CRCbit values, so those are the
        ' ones in effect for this constructor.
        crc_polynomial_set1()
        data = datasent
        ' length_datasent must not exceed the array's length, because calculate_CRC_loop indexes
        ' data up to length_data - 1.
        length_data = length_datasent
    End Sub

    Public Function calculate_CRC_loop() As Integer
        Dim i As Integer

        i = 0
        For i = 0 To length_data - 1
            'take seed and bytes & bits to generate next seed
            current_byte = data(i) 'input data
            ' Each element continues from the register left by the previous one, so the result
            ' depends on element order and on the starting seed.
            oldseed = seedgeneration_byte()
        Next
        Return oldseed
    End Function

End Class
