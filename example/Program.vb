' The host's part and no more: a form that holds the SelnoVex calendar, sized to its calendar.
Module Program

    Sub Main()
        Dim Calendar As New SelnoVex.SelnoVex
        ' The calendar takes 276 x 185 in the font it was drawn with. Where that font measures
        ' otherwise (Mono's stand-in for Tahoma), the calendar's frame grows with it. 6 x 13 is the
        ' designer's AutoScaleDimensions, which the control overwrites once it has scaled itself.
        Dim Scale As SizeF = Calendar.CurrentAutoScaleDimensions
        Calendar.Size = New Size(CInt(276 * Scale.Width / 6), CInt(185 * Scale.Height / 13))
        Dim Host As New Form With {.Text = "SelnoVex", .ClientSize = Calendar.Size}
        Host.Controls.Add(Calendar)
        ' After each click the title shows the day's Persian, Gregorian and lunar dates.
        AddHandler Calendar.AfterClicked, Sub(sender As Object, e As EventArgs) _
            Host.Text = Calendar.SHamsi_Event & "   " & Calendar.Miladi_Event & "   " & Calendar.GHamari_Event
        Application.Run(Host)
    End Sub

End Module
