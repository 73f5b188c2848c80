Partial Public Class MainForm
    Inherits Form

    ''' <summary>
    ''' Shows the answer for the prefix length held in cidr, then locks the exercise. Across all
    ''' blocks, bits 1 through (32 − cidr) are set to "0" and every bit above that is set to "1".
    ''' For example, /27 gives bits 1–5 "0" and bits 6–17 "1", and /16 gives bits 1–16 "0" with only
    ''' Bit17 "1".
    ''' </summary>
    Private Sub solvebitButton_Click(sender As Object, e As EventArgs) Handles solvebitButton.Click
        ' A hidden NextBitsButton marks an unsolved exercise. This handler makes the button
        ' visible at the end, so further clicks do nothing until the button is hidden again.
        If NextBitsButton.Visible = False Then
            'start dynamic stuff
            If cidr = 30 And bit1.Text = "1" Then
                ' Each block handles one prefix length, from /30 down to /16. cidr does not change
                ' inside this handler, so at most one block writes anything, and the order of the
                ' blocks does not matter. A value outside 16–30 matches no block, so no bit
                ' changes, but the inputs are still locked below.
                bit1.Text = "0"
            End If
            ' Each If in the /30 block reads and writes one input only, so bit2's result does not
            ' depend on whether bit1 was rewritten just above. The checks inside a block can
            ' therefore run in any order.
            If cidr = 30 And bit2.Text = "1" Then
                ' A bit is rewritten only when its text is exactly the opposite digit. Text that
                ' is neither "0" nor "1" is left as it is.
                bit2.Text = "0"
            End If
            ' Bit3 is where the /30 answer turns from "0" to "1". Inputs at positions up to 32 −
            ' cidr are tested for "1" and written "0". From position 32 − cidr + 1 upward they are
            ' tested for "0" and written "1". The blocks below differ from each other only in
            ' where this switch falls.
            If cidr = 30 And bit3.Text = "0" Then
                ' For /30, 32 − 30 = 2, so only bits 1–2 become "0" and bits 3 through Bit17
                ' become "1".
                bit3.Text = "1"
            End If
            If cidr = 30 And bit4.Text = "0" Then
                ' VB's And does not short-circuit, so each bit's Text is read even when cidr
                ' belongs to another block. Only the reads are wasted; the outcome is the same.
                bit4.Text = "1"
            End If
            If cidr = 30 And bit5.Text = "0" Then
                ' With cidr = 30 and bit5 showing "0", the test is True and "1" is written. If
                ' bit5 already shows "1", nothing is written and the learner's choice stays, which
                ' already matches the answer.
                bit5.Text = "1"
            End If
            If cidr = 30 And bit6.Text = "0" Then
                bit6.Text = "1"
            End If
            If cidr = 30 And bit7.Text = "0" Then
                bit7.Text = "1"
            End If
            If cidr = 30 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            ' The remaining /30 checks up to Bit17 repeat the same "0"-to-"1" form. Bits 3 through
            ' Bit17 are fifteen inputs, and with the two zeros they make seventeen.
            If cidr = 30 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 30 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 30 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 30 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 30 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 30 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 30 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 30 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            ' Bit17 closes the /30 block. When cidr is 30, every comparison in the blocks for 29
            ' down to 16 is False, so from here to the locking steps the handler only reads Text
            ' values and writes none.
            If cidr = 30 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 29 And bit1.Text = "1" Then
                ' For /29, 32 − 29 = 3, so the zero run grows to bits 1–3. Each smaller prefix
                ' adds one more "0" bit to the top of the run.
                bit1.Text = "0"
            End If
            ' For /29 the "1"-to-"0" form covers three inputs, one more than for /30. For example,
            ' with cidr = 29 and bit3 showing "1", this block writes "0" to bit3. Had cidr been
            ' 30, the block above would have set the same input to "1".
            If cidr = 29 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 29 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            ' Bit4 is the first "1" for /29, since 32 − 29 + 1 = 4. Read from bit1 to Bit17, the
            ' /29 answer is 000 followed by fourteen 1s.
            If cidr = 29 And bit4.Text = "0" Then
                bit4.Text = "1"
            End If
            If cidr = 29 And bit5.Text = "0" Then
                bit5.Text = "1"
            End If
            If cidr = 29 And bit6.Text = "0" Then
                bit6.Text = "1"
            End If
            If cidr = 29 And bit7.Text = "0" Then
                bit7.Text = "1"
            End If
            If cidr = 29 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            ' Under /29, bit9 is tested for "0". A learner who already chose "1" here keeps that
            ' entry untouched, because it equals the answer.
            If cidr = 29 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 29 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 29 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 29 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 29 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 29 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 29 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 29 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            ' A new prefix length would need a whole block of seventeen checks with the switch
            ' point moved. The blocks share no state except cidr and the bit inputs, so a new
            ' block can be placed anywhere between the first check and the line that shows
            ' NextBitsButton.
            If cidr = 29 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 28 And bit1.Text = "1" Then
                ' For /28, 32 − 28 = 4, so bits 1–4 become "0" and bits 5–17 become "1".
                bit1.Text = "0"
            End If
            If cidr = 28 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 28 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            ' Bit4 is the last zero for /28. If the learner already chose "0" on it, the test is
            ' False and the input is left alone, so the displayed value still equals the answer.
            If cidr = 28 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            ' Bit5 is the first "1" for /28, at position 32 − 28 + 1 = 5. This gives four zeros
            ' and thirteen ones across the seventeen inputs.
            If cidr = 28 And bit5.Text = "0" Then
                bit5.Text = "1"
            End If
            If cidr = 28 And bit6.Text = "0" Then
                bit6.Text = "1"
            End If
            If cidr = 28 And bit7.Text = "0" Then
                bit7.Text = "1"
            End If
            If cidr = 28 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            If cidr = 28 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 28 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 28 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 28 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 28 And bit13.Text = "0" Then
                ' Read from bit1 to Bit17, a solved /28 shows 0000 then 1111111111111, thirteen
                ' ones.
                bit13.Text = "1"
            End If
            If cidr = 28 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 28 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 28 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 28 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 27 And bit1.Text = "1" Then
                ' For /27, 32 − 27 = 5, so bits 1–5 become "0".
                bit1.Text = "0"
            End If
            If cidr = 27 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 27 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 27 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            ' Bit5 is the last input the /27 block sets to "0". The bit6 check that follows is the
            ' first in this block to look for "0" rather than "1".
            If cidr = 27 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            ' For /27 the split is five zeros on bits 1–5 and twelve ones on bit6 through Bit17,
            ' and 5 + 12 = 17.
            If cidr = 27 And bit6.Text = "0" Then
                bit6.Text = "1"
            End If
            If cidr = 27 And bit7.Text = "0" Then
                bit7.Text = "1"
            End If
            If cidr = 27 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            If cidr = 27 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 27 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 27 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 27 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 27 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 27 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 27 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 27 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 27 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 26 And bit1.Text = "1" Then
                ' For /26, 32 − 26 = 6, so bits 1–6 become "0".
                bit1.Text = "0"
            End If
            If cidr = 26 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 26 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 26 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 26 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            ' For /26 the zero run reaches bit6, which is the sixth and last "1"-to-"0" check in
            ' this block.
            If cidr = 26 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            ' Bit7 starts the ones for /26, since 32 − 26 + 1 = 7. That leaves eleven "1" inputs,
            ' from bit7 to Bit17.
            If cidr = 26 And bit7.Text = "0" Then
                bit7.Text = "1"
            End If
            If cidr = 26 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            If cidr = 26 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 26 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 26 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 26 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 26 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 26 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 26 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 26 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 26 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 25 And bit1.Text = "1" Then
                ' For /25, 32 − 25 = 7, so bits 1–7 become "0".
                bit1.Text = "0"
            End If
            If cidr = 25 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 25 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 25 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 25 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 25 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            ' Bit7 is the last zero for /25, matching 32 − 25 = 7.
            If cidr = 25 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            ' From bit8 upward the /25 answer is "1", ten inputs in all from bit8 to Bit17. Read
            ' in order, the answer is 0000000 followed by ten 1s.
            If cidr = 25 And bit8.Text = "0" Then
                bit8.Text = "1"
            End If
            If cidr = 25 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 25 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 25 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 25 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 25 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 25 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 25 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 25 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 25 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 24 And bit1.Text = "1" Then
                ' For /24, 32 − 24 = 8, so bits 1–8 become "0" and bits 9–17 become "1".
                bit1.Text = "0"
            End If
            If cidr = 24 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 24 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 24 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 24 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 24 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 24 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            ' Bit8 ends the zero run for /24, so the first eight inputs all read "0" once this
            ' block has run.
            If cidr = 24 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            ' Bit9 is the first "1" for /24. The nine inputs bit9 through Bit17 make up the rest,
            ' 8 + 9 = 17, so read in order the answer is 00000000111111111.
            If cidr = 24 And bit9.Text = "0" Then
                bit9.Text = "1"
            End If
            If cidr = 24 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 24 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 24 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 24 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 24 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 24 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 24 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 24 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 23 And bit1.Text = "1" Then
                ' For /23, 32 − 23 = 9, so bits 1–9 become "0".
                bit1.Text = "0"
            End If
            If cidr = 23 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 23 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 23 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 23 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 23 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 23 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 23 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            ' For /23 the zero run passes bit8 and ends on bit9, one position further than in the
            ' /24 block above.
            If cidr = 23 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            ' Bit10 is the first "1" for /23, leaving eight ones from bit10 to Bit17.
            If cidr = 23 And bit10.Text = "0" Then
                bit10.Text = "1"
            End If
            If cidr = 23 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 23 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 23 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 23 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 23 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 23 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 23 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 22 And bit1.Text = "1" Then
                ' For /22, 32 − 22 = 10, so bits 1–10 become "0".
                bit1.Text = "0"
            End If
            If cidr = 22 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 22 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 22 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 22 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 22 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 22 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 22 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 22 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            ' Bit10 is the last zero for /22, so ten inputs read "0" and seven read "1".
            If cidr = 22 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            ' Since 32 − 22 + 1 = 11, bit11 is where the /22 answer switches to "1".
            If cidr = 22 And bit11.Text = "0" Then
                bit11.Text = "1"
            End If
            If cidr = 22 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 22 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 22 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 22 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 22 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 22 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 21 And bit1.Text = "1" Then
                ' For /21, 32 − 21 = 11, so bits 1–11 become "0".
                bit1.Text = "0"
            End If
            If cidr = 21 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 21 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 21 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 21 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 21 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 21 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 21 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 21 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 21 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            ' Bit11 ends the zero run for /21, eleven inputs in all.
            If cidr = 21 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            ' For /21 only six inputs, bit12 through Bit17, are set to "1". Read in order, the
            ' answer is eleven 0s then 111111.
            If cidr = 21 And bit12.Text = "0" Then
                bit12.Text = "1"
            End If
            If cidr = 21 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 21 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 21 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 21 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 21 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 20 And bit1.Text = "1" Then
                ' For /20, 32 − 20 = 12, so bits 1–12 become "0".
                bit1.Text = "0"
            End If
            If cidr = 20 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 20 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 20 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 20 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 20 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 20 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 20 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 20 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 20 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            If cidr = 20 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            ' Bit12 is the last "0" for /20. That gives twelve zeros, and the five inputs bit13 to
            ' Bit17 become "1".
            If cidr = 20 And bit12.Text = "1" Then
                bit12.Text = "0"
            End If
            ' For example, with cidr = 20 and bit13 showing "0", this test passes and bit13 is
            ' written "1". Under /19, the block below instead tests the same input for "1" and
            ' sets it to "0".
            If cidr = 20 And bit13.Text = "0" Then
                bit13.Text = "1"
            End If
            If cidr = 20 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 20 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 20 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 20 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 19 And bit1.Text = "1" Then
                ' For /19, 32 − 19 = 13, so bits 1–13 become "0".
                bit1.Text = "0"
            End If
            If cidr = 19 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 19 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 19 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 19 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 19 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 19 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 19 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 19 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 19 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            If cidr = 19 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            If cidr = 19 And bit12.Text = "1" Then
                bit12.Text = "0"
            End If
            ' For /19 the zero run ends on bit13, leaving four ones from bit14 to Bit17.
            If cidr = 19 And bit13.Text = "1" Then
                bit13.Text = "0"
            End If
            If cidr = 19 And bit14.Text = "0" Then
                bit14.Text = "1"
            End If
            If cidr = 19 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 19 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 19 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 18 And bit1.Text = "1" Then
                ' For /18, 32 − 18 = 14, so bits 1–14 become "0".
                bit1.Text = "0"
            End If
            If cidr = 18 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 18 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 18 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 18 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 18 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 18 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 18 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 18 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 18 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            If cidr = 18 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            If cidr = 18 And bit12.Text = "1" Then
                bit12.Text = "0"
            End If
            If cidr = 18 And bit13.Text = "1" Then
                bit13.Text = "0"
            End If
            ' Bit14 is the last zero for /18, so only bit15, bit16 and Bit17 take "1".
            If cidr = 18 And bit14.Text = "1" Then
                bit14.Text = "0"
            End If
            If cidr = 18 And bit15.Text = "0" Then
                bit15.Text = "1"
            End If
            If cidr = 18 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 18 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 17 And bit1.Text = "1" Then
                ' For /17, 32 − 17 = 15, so bits 1–15 become "0". Only bit16 and Bit17 become "1".
                bit1.Text = "0"
            End If
            If cidr = 17 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 17 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 17 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 17 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 17 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 17 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 17 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 17 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 17 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            If cidr = 17 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            If cidr = 17 And bit12.Text = "1" Then
                bit12.Text = "0"
            End If
            If cidr = 17 And bit13.Text = "1" Then
                bit13.Text = "0"
            End If
            If cidr = 17 And bit14.Text = "1" Then
                bit14.Text = "0"
            End If
            ' Bit15 ends the zero run for /17. With fifteen zeros, only two of the seventeen
            ' inputs remain for "1".
            If cidr = 17 And bit15.Text = "1" Then
                bit15.Text = "0"
            End If
            If cidr = 17 And bit16.Text = "0" Then
                bit16.Text = "1"
            End If
            If cidr = 17 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            'start dynamic stuff
            If cidr = 16 And bit1.Text = "1" Then
                ' For /16, 32 − 16 = 16, which is the longest zero run handled here: bits 1–16 all
                ' become "0".
                bit1.Text = "0"
            End If
            If cidr = 16 And bit2.Text = "1" Then
                bit2.Text = "0"
            End If
            If cidr = 16 And bit3.Text = "1" Then
                bit3.Text = "0"
            End If
            If cidr = 16 And bit4.Text = "1" Then
                bit4.Text = "0"
            End If
            If cidr = 16 And bit5.Text = "1" Then
                bit5.Text = "0"
            End If
            If cidr = 16 And bit6.Text = "1" Then
                bit6.Text = "0"
            End If
            If cidr = 16 And bit7.Text = "1" Then
                bit7.Text = "0"
            End If
            If cidr = 16 And bit8.Text = "1" Then
                bit8.Text = "0"
            End If
            If cidr = 16 And bit9.Text = "1" Then
                bit9.Text = "0"
            End If
            If cidr = 16 And bit10.Text = "1" Then
                bit10.Text = "0"
            End If
            If cidr = 16 And bit11.Text = "1" Then
                bit11.Text = "0"
            End If
            If cidr = 16 And bit12.Text = "1" Then
                bit12.Text = "0"
            End If
            If cidr = 16 And bit13.Text = "1" Then
                bit13.Text = "0"
            End If
            If cidr = 16 And bit14.Text = "1" Then
                bit14.Text = "0"
            End If
            If cidr = 16 And bit15.Text = "1" Then
                bit15.Text = "0"
            End If
            ' Bit16 is the highest input that any block sets to "0", and only the /16 block does
            ' so. Every other block tests bit16 for "0" and writes "1".
            If cidr = 16 And bit16.Text = "1" Then
                bit16.Text = "0"
            End If
            If cidr = 16 And bit16.Text = "1" Then
                bit16.Text = "0"
            End If
            ' Even at /16 the zero run stops at bit16, so Bit17 is written "1" in every block.
            ' Adding a prefix below /16 would need a zero for Bit17 and more bit inputs than the
            ' seventeen shown.
            If cidr = 16 And Bit17.Text = "0" Then
                Bit17.Text = "1"
            End If
            ' Showing NextBitsButton is the state the guard at the top tests. This line is what
            ' limits the handler to one run per exercise.
            NextBitsButton.Visible = True
            ' Disabling every bit input stops the learner from changing the answer that was just
            ' revealed. All seventeen inputs are locked, Bit17 included, and the bit values are
            ' already written before this point.
            bit1.Enabled = False
            ' The Enabled writes test neither cidr nor any Text value. Nothing in this handler
            ' sets Enabled back to True, so the inputs stay disabled after it returns until some
            ' other code changes them.
            bit2.Enabled = False
            bit3.Enabled = False
            bit4.Enabled = False
            bit5.Enabled = False
            bit6.Enabled = False
            bit7.Enabled = False
            bit8.Enabled = False
            bit9.Enabled = False
            bit10.Enabled = False
            bit11.Enabled = False
            bit12.Enabled = False
            bit13.Enabled = False
            bit14.Enabled = False
            bit15.Enabled = False
            bit16.Enabled = False
            ' Bit17 is spelled with a capital B, while bit1 through bit16 are not. VB identifiers
            ' are not case-sensitive, so either spelling compiles and refers to the same control.
            Bit17.Enabled = False
            ' ClearSelected deselects every item in a ListBox, so none of the locked bit lists is
            ' left with a highlighted choice. These calls run after the text writes above, so any
            ' selection left in a list is cleared for display.
            bit1.ClearSelected()
            ' The ClearSelected calls run in the same order as the Enabled writes and, like them,
            ' do not depend on cidr or on which block wrote a value.
            bit2.ClearSelected()
            bit3.ClearSelected()
            bit4.ClearSelected()
            bit5.ClearSelected()
            bit6.ClearSelected()
            bit6.ClearSelected()
            bit7.ClearSelected()
            bit8.ClearSelected()
            bit9.ClearSelected()
            bit10.ClearSelected()
            bit11.ClearSelected()
            bit12.ClearSelected()
            bit13.ClearSelected()
            bit14.ClearSelected()
            bit15.ClearSelected()
            bit16.ClearSelected()
            ' Bit17 is the last input handled. After this call the handler returns with every
            ' input disabled and NextBitsButton visible, which is the state a later click finds
            ' when it tests the guard at the top.
            Bit17.ClearSelected()
        End If
    End Sub

End Class
