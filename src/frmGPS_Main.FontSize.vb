' Changes the font size of the 32 labels lblAz_1 through lblAz_32 on the form through one method,
' SetFontSize. The method picks one of two font sources by the requested size and assigns a new
' Font object to every label in a fixed order from 1 to 32. Any error stops the updates without
' reaching the caller, so the labels can end up with mixed sizes.
Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

#Region "Font Setting Functions"
    ''' <summary>
    ''' Sets all 32 labels to the same point size. Callers only choose the size. Family and style
    ''' come from the branch below, so callers cannot pass them in.
    ''' </summary>
    Private Sub SetFontSize(ByVal size As Single)
        ' Errors send control to the Exception label at the end, which does nothing. A failing
        ' Font constructor, such as one given a size of zero or less, ends the method silently.
        ' Labels already updated keep their new font, and the rest keep their old one.
        On Error GoTo Exception

        ' The threshold is strict. A size of 10 keeps each label's own font, while a size of
        ' exactly 6, or anything smaller, takes the serif branch.
        If (size > 6) Then
            ' Each new font is built from the label's current family and style, so only the size
            ' changes. Bold or italic labels stay that way across repeated calls.
            lblAz_1.Font = New Font(lblAz_1.Font.FontFamily, size, lblAz_1.Font.Style)
            lblAz_2.Font = New Font(lblAz_2.Font.FontFamily, size, lblAz_2.Font.Style)
            lblAz_3.Font = New Font(lblAz_3.Font.FontFamily, size, lblAz_3.Font.Style)
            lblAz_4.Font = New Font(lblAz_4.Font.FontFamily, size, lblAz_4.Font.Style)
            lblAz_5.Font = New Font(lblAz_5.Font.FontFamily, size, lblAz_5.Font.Style)
            lblAz_6.Font = New Font(lblAz_6.Font.FontFamily, size, lblAz_6.Font.Style)
            lblAz_7.Font = New Font(lblAz_7.Font.FontFamily, size, lblAz_7.Font.Style)
            lblAz_8.Font = New Font(lblAz_8.Font.FontFamily, size, lblAz_8.Font.Style)
            lblAz_9.Font = New Font(lblAz_9.Font.FontFamily, size, lblAz_9.Font.Style)
            lblAz_10.Font = New Font(lblAz_10.Font.FontFamily, size, lblAz_10.Font.Style)
            lblAz_11.Font = New Font(lblAz_11.Font.FontFamily, size, lblAz_11.Font.Style)
            lblAz_12.Font = New Font(lblAz_12.Font.FontFamily, size, lblAz_12.Font.Style)
            lblAz_13.Font = New Font(lblAz_13.Font.FontFamily, size, lblAz_13.Font.Style)
            lblAz_14.Font = New Font(lblAz_14.Font.FontFamily, size, lblAz_14.Font.Style)
            lblAz_15.Font = New Font(lblAz_15.Font.FontFamily, size, lblAz_15.Font.Style)
            lblAz_16.Font = New Font(lblAz_16.Font.FontFamily, size, lblAz_16.Font.Style)
            lblAz_17.Font = New Font(lblAz_17.Font.FontFamily, size, lblAz_17.Font.Style)
            lblAz_18.Font = New Font(lblAz_18.Font.FontFamily, size, lblAz_18.Font.Style)
            lblAz_19.Font = New Font(lblAz_19.Font.FontFamily, size, lblAz_19.Font.Style)
            lblAz_20.Font = New Font(lblAz_20.Font.FontFamily, size, lblAz_20.Font.Style)
            lblAz_21.Font = New Font(lblAz_21.Font.FontFamily, size, lblAz_21.Font.Style)
            lblAz_22.Font = New Font(lblAz_22.Font.FontFamily, size, lblAz_22.Font.Style)
            lblAz_23.Font = New Font(lblAz_23.Font.FontFamily, size, lblAz_23.Font.Style)
            lblAz_24.Font = New Font(lblAz_24.Font.FontFamily, size, lblAz_24.Font.Style)
            lblAz_25.Font = New Font(lblAz_25.Font.FontFamily, size, lblAz_25.Font.Style)
            lblAz_26.Font = New Font(lblAz_26.Font.FontFamily, size, lblAz_26.Font.Style)
            lblAz_27.Font = New Font(lblAz_27.Font.FontFamily, size, lblAz_27.Font.Style)
            lblAz_28.Font = New Font(lblAz_28.Font.FontFamily, size, lblAz_28.Font.Style)
            lblAz_29.Font = New Font(lblAz_29.Font.FontFamily, size, lblAz_29.Font.Style)
            lblAz_30.Font = New Font(lblAz_30.Font.FontFamily, size, lblAz_30.Font.Style)
            lblAz_31.Font = New Font(lblAz_31.Font.FontFamily, size, lblAz_31.Font.Style)
            ' Each label reads only its own current font, so labels with different families or
            ' styles keep those differences after resizing.
            lblAz_32.Font = New Font(lblAz_32.Font.FontFamily, size, lblAz_32.Font.Style)
        Else
            ' Small sizes replace the label's family with the generic serif family and drop any
            ' style to Regular. These fonts are then current, so a later call with a size above 6
            ' copies serif Regular and the original family is not restored. For a size of 0 or
            ' less, the first constructor here fails, and no label changes.
            lblAz_1.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_2.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_3.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_4.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_5.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_6.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_7.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_8.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_9.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_10.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_11.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_12.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_13.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_14.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_15.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_16.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_17.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_18.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_19.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_20.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_21.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_22.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_23.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_24.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_25.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_26.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_27.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_28.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_29.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_30.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            lblAz_31.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
            ' This is the last label in the same fixed order as the other branch. If an error
            ' happens midway, the labels after the failing one keep their previous fonts.
            lblAz_32.Font = New Font(FontFamily.GenericSerif, size, FontStyle.Regular)
        End If

        ' Ends the normal path here, so a run that succeeds leaves the method before reaching the
        ' error label.
        Exit Sub
' This label is the jump target for any error raised after the On Error statement. It holds no
' handling code, so the error is dropped, and the caller cannot tell whether all, some or none of
' the labels were resized.
Exception:
    End Sub
#End Region

End Class
