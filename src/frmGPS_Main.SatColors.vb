Partial Public Class frmGPS_Main
    Inherits System.Windows.Forms.Form

#Region "Main GPS Data - Update Methods"

    'Sets all satellite labels: unused color if SV # label is blank, red if SNR is blank, otherwise yellow
    Private Sub SetUnusedSatColor()

        'Declare color variables
        Dim clrUnusedBack As Color = Color.FromArgb(33, 49, 71)
        ' Every one of the 32 rows gets a new BackColor on every call, which wipes out any green
        ' set by SetUsedSatColor. The green rows are only right when SetUsedSatColor is called
        ' after this method. For example, a row with SV "12" and a blank SNR ends up red here. If
        ' "12" is then passed to SetUsedSatColor, the same row turns green, so a used satellite
        ' shows green even with no SNR.
        Dim clrNoSignalRed As Color = Color.FromArgb(199, 52, 52)
        Dim clrSNR_YellowFill As Color = Color.FromArgb(255, 228, 80)
        ' clrLabelSetColor is shared by all 32 blocks. Each block assigns it on every path before
        ' the BackColor lines. A branch added without an assignment would give that row the
        ' previous row's colour.
        Dim clrLabelSetColor As Color

        '---------------------------------'
        '----------- Satellite 1 ---------'
        '---------------------------------'
        If lblSV_1.Text = "" Then   'If SV label is blank
            ' The test is for an exactly empty string, so a label holding only spaces counts as a
            ' shown satellite and gets red or yellow. In Visual Basic this comparison is also true
            ' when Text is Nothing.
            lblPPS_1.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            ' PPS visibility depends only on the SV label. A row with an SV number but no SNR
            ' still shows its PPS label, coloured red.
            lblPPS_1.Visible = True
            If lblSNR_1.Text = "" Then      '--Second check whether SNR label is blank--'
                ' Only an empty SNR turns the row red. Any other text, including "0", counts as a
                ' signal and gives yellow.
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 1

        'Set background color for all labels
        lblPPS_1.BackColor = clrLabelSetColor
        ' The PPS label is given the row colour even when it is hidden, so after this method all
        ' five labels in a row always share one colour.
        lblSV_1.BackColor = clrLabelSetColor
        lblEl_1.BackColor = clrLabelSetColor
        lblAz_1.BackColor = clrLabelSetColor
        lblSNR_1.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 2 ---------'
        '---------------------------------'
        If lblSV_2.Text = "" Then   'If SV label is blank
            ' The same rules as row 1 apply here and in every later block. Each block must read
            ' and set only its own row's labels, since a wrong index would colour one row from
            ' another row's text.
            lblPPS_2.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_2.Visible = True
            If lblSNR_2.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 2

        'Set background color for all labels
        lblPPS_2.BackColor = clrLabelSetColor
        lblSV_2.BackColor = clrLabelSetColor
        lblEl_2.BackColor = clrLabelSetColor
        lblAz_2.BackColor = clrLabelSetColor
        lblSNR_2.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 3 ---------'
        '---------------------------------'
        If lblSV_3.Text = "" Then   'If SV label is blank
            lblPPS_3.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_3.Visible = True
            If lblSNR_3.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 3

        'Set background color for all labels
        lblPPS_3.BackColor = clrLabelSetColor
        lblSV_3.BackColor = clrLabelSetColor
        lblEl_3.BackColor = clrLabelSetColor
        lblAz_3.BackColor = clrLabelSetColor
        lblSNR_3.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 4 ---------'
        '---------------------------------'
        If lblSV_4.Text = "" Then   'If SV label is blank
            lblPPS_4.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_4.Visible = True
            If lblSNR_4.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 4

        'Set background color for all labels
        lblPPS_4.BackColor = clrLabelSetColor
        lblSV_4.BackColor = clrLabelSetColor
        lblEl_4.BackColor = clrLabelSetColor
        lblAz_4.BackColor = clrLabelSetColor
        lblSNR_4.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 5 ---------'
        '---------------------------------'
        If lblSV_5.Text = "" Then   'If SV label is blank
            lblPPS_5.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_5.Visible = True
            If lblSNR_5.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 5

        'Set background color for all labels
        lblPPS_5.BackColor = clrLabelSetColor
        lblSV_5.BackColor = clrLabelSetColor
        lblEl_5.BackColor = clrLabelSetColor
        lblAz_5.BackColor = clrLabelSetColor
        lblSNR_5.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 6 ---------'
        '---------------------------------'
        If lblSV_6.Text = "" Then   'If SV label is blank
            lblPPS_6.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_6.Visible = True
            If lblSNR_6.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 6

        'Set background color for all labels
        lblPPS_6.BackColor = clrLabelSetColor
        lblSV_6.BackColor = clrLabelSetColor
        lblEl_6.BackColor = clrLabelSetColor
        lblAz_6.BackColor = clrLabelSetColor
        lblSNR_6.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 7 ---------'
        '---------------------------------'
        If lblSV_7.Text = "" Then   'If SV label is blank
            lblPPS_7.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_7.Visible = True
            If lblSNR_7.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 7

        'Set background color for all labels
        lblPPS_7.BackColor = clrLabelSetColor
        lblSV_7.BackColor = clrLabelSetColor
        lblEl_7.BackColor = clrLabelSetColor
        lblAz_7.BackColor = clrLabelSetColor
        lblSNR_7.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 8 ---------'
        '---------------------------------'
        If lblSV_8.Text = "" Then   'If SV label is blank
            lblPPS_8.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_8.Visible = True
            If lblSNR_8.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 8


        'Set background color for all labels
        lblPPS_8.BackColor = clrLabelSetColor
        lblSV_8.BackColor = clrLabelSetColor
        lblEl_8.BackColor = clrLabelSetColor
        lblAz_8.BackColor = clrLabelSetColor
        lblSNR_8.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 9 ---------'
        '---------------------------------'
        If lblSV_9.Text = "" Then   'If SV label is blank
            lblPPS_9.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_9.Visible = True
            If lblSNR_9.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 9

        'Set background color for all labels
        lblPPS_9.BackColor = clrLabelSetColor
        lblSV_9.BackColor = clrLabelSetColor
        lblEl_9.BackColor = clrLabelSetColor
        lblAz_9.BackColor = clrLabelSetColor
        lblSNR_9.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 10 ---------'
        '---------------------------------'
        If lblSV_10.Text = "" Then   'If SV label is blank
            lblPPS_10.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_10.Visible = True
            If lblSNR_10.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 10

        'Set background color for all labels
        lblPPS_10.BackColor = clrLabelSetColor
        lblSV_10.BackColor = clrLabelSetColor
        lblEl_10.BackColor = clrLabelSetColor
        lblAz_10.BackColor = clrLabelSetColor
        lblSNR_10.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 11 ---------'
        '---------------------------------'
        If lblSV_11.Text = "" Then   'If SV label is blank
            lblPPS_11.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_11.Visible = True
            If lblSNR_11.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 11

        'Set background color for all labels
        lblPPS_11.BackColor = clrLabelSetColor
        lblSV_11.BackColor = clrLabelSetColor
        lblEl_11.BackColor = clrLabelSetColor
        lblAz_11.BackColor = clrLabelSetColor
        lblSNR_11.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 12 ---------'
        '---------------------------------'
        If lblSV_12.Text = "" Then   'If SV label is blank
            lblPPS_12.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_12.Visible = True
            If lblSNR_12.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 12

        'Set background color for all labels
        lblPPS_12.BackColor = clrLabelSetColor
        lblSV_12.BackColor = clrLabelSetColor
        lblEl_12.BackColor = clrLabelSetColor
        lblAz_12.BackColor = clrLabelSetColor
        lblSNR_12.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 13 ---------'
        '---------------------------------'
        If lblSV_13.Text = "" Then   'If SV label is blank
            lblPPS_13.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_13.Visible = True
            If lblSNR_13.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 13

        'Set background color for all labels
        lblPPS_13.BackColor = clrLabelSetColor
        lblSV_13.BackColor = clrLabelSetColor
        lblEl_13.BackColor = clrLabelSetColor
        lblAz_13.BackColor = clrLabelSetColor
        lblSNR_13.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 14 ---------'
        '---------------------------------'
        If lblSV_14.Text = "" Then   'If SV label is blank
            lblPPS_14.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_14.Visible = True
            If lblSNR_14.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 14

        'Set background color for all labels
        lblPPS_14.BackColor = clrLabelSetColor
        lblSV_14.BackColor = clrLabelSetColor
        lblEl_14.BackColor = clrLabelSetColor
        lblAz_14.BackColor = clrLabelSetColor
        lblSNR_14.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 15 ---------'
        '---------------------------------'
        If lblSV_15.Text = "" Then   'If SV label is blank
            lblPPS_15.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_15.Visible = True
            If lblSNR_15.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 15

        'Set background color for all labels
        lblPPS_15.BackColor = clrLabelSetColor
        lblSV_15.BackColor = clrLabelSetColor
        lblEl_15.BackColor = clrLabelSetColor
        lblAz_15.BackColor = clrLabelSetColor
        lblSNR_15.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 16 ---------'
        '---------------------------------'
        If lblSV_16.Text = "" Then   'If SV label is blank
            lblPPS_16.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_16.Visible = True
            If lblSNR_16.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 16


        'Set background color for all labels
        lblPPS_16.BackColor = clrLabelSetColor
        lblSV_16.BackColor = clrLabelSetColor
        lblEl_16.BackColor = clrLabelSetColor
        lblAz_16.BackColor = clrLabelSetColor
        lblSNR_16.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 17 ---------'
        '---------------------------------'
        If lblSV_17.Text = "" Then   'If SV label is blank
            lblPPS_17.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_17.Visible = True
            If lblSNR_17.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 17

        'Set background color for all labels
        lblPPS_17.BackColor = clrLabelSetColor
        lblSV_17.BackColor = clrLabelSetColor
        lblEl_17.BackColor = clrLabelSetColor
        lblAz_17.BackColor = clrLabelSetColor
        lblSNR_17.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 18 ---------'
        '---------------------------------'
        If lblSV_18.Text = "" Then   'If SV label is blank
            lblPPS_18.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_18.Visible = True
            If lblSNR_18.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 18

        'Set background color for all labels
        lblPPS_18.BackColor = clrLabelSetColor
        lblSV_18.BackColor = clrLabelSetColor
        lblEl_18.BackColor = clrLabelSetColor
        lblAz_18.BackColor = clrLabelSetColor
        lblSNR_18.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 19 ---------'
        '---------------------------------'
        If lblSV_19.Text = "" Then   'If SV label is blank
            lblPPS_19.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_19.Visible = True
            If lblSNR_19.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 19

        'Set background color for all labels
        lblPPS_19.BackColor = clrLabelSetColor
        lblSV_19.BackColor = clrLabelSetColor
        lblEl_19.BackColor = clrLabelSetColor
        lblAz_19.BackColor = clrLabelSetColor
        lblSNR_19.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 20 ---------'
        '---------------------------------'
        If lblSV_20.Text = "" Then   'If SV label is blank
            lblPPS_20.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_20.Visible = True
            If lblSNR_20.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 20

        'Set background color for all labels
        lblPPS_20.BackColor = clrLabelSetColor
        lblSV_20.BackColor = clrLabelSetColor
        lblEl_20.BackColor = clrLabelSetColor
        lblAz_20.BackColor = clrLabelSetColor
        lblSNR_20.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 21 ---------'
        '---------------------------------'
        If lblSV_21.Text = "" Then   'If SV label is blank
            lblPPS_21.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_21.Visible = True
            If lblSNR_21.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 21


        'Set background color for all labels
        lblPPS_21.BackColor = clrLabelSetColor
        lblSV_21.BackColor = clrLabelSetColor
        lblEl_21.BackColor = clrLabelSetColor
        lblAz_21.BackColor = clrLabelSetColor
        lblSNR_21.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 22 ---------'
        '---------------------------------'
        If lblSV_22.Text = "" Then   'If SV label is blank
            lblPPS_22.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_22.Visible = True
            If lblSNR_22.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 22

        'Set background color for all labels
        lblPPS_22.BackColor = clrLabelSetColor
        lblSV_22.BackColor = clrLabelSetColor
        lblEl_22.BackColor = clrLabelSetColor
        lblAz_22.BackColor = clrLabelSetColor
        lblSNR_22.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 23 ---------'
        '---------------------------------'
        If lblSV_23.Text = "" Then   'If SV label is blank
            lblPPS_23.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_23.Visible = True
            If lblSNR_23.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 23

        'Set background color for all labels
        lblPPS_23.BackColor = clrLabelSetColor
        lblSV_23.BackColor = clrLabelSetColor
        lblEl_23.BackColor = clrLabelSetColor
        lblAz_23.BackColor = clrLabelSetColor
        lblSNR_23.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 24 ---------'
        '---------------------------------'
        If lblSV_24.Text = "" Then   'If SV label is blank
            lblPPS_24.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_24.Visible = True
            If lblSNR_24.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 24

        'Set background color for all labels
        lblPPS_24.BackColor = clrLabelSetColor
        lblSV_24.BackColor = clrLabelSetColor
        lblEl_24.BackColor = clrLabelSetColor
        lblAz_24.BackColor = clrLabelSetColor
        lblSNR_24.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 25 ---------'
        '---------------------------------'
        If lblSV_25.Text = "" Then   'If SV label is blank
            lblPPS_25.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_25.Visible = True
            If lblSNR_25.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 25

        'Set background color for all labels
        lblPPS_25.BackColor = clrLabelSetColor
        lblSV_25.BackColor = clrLabelSetColor
        lblEl_25.BackColor = clrLabelSetColor
        lblAz_25.BackColor = clrLabelSetColor
        lblSNR_25.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 26 ---------'
        '---------------------------------'
        If lblSV_26.Text = "" Then   'If SV label is blank
            lblPPS_26.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_26.Visible = True
            If lblSNR_26.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 26

        'Set background color for all labels
        lblPPS_26.BackColor = clrLabelSetColor
        lblSV_26.BackColor = clrLabelSetColor
        lblEl_26.BackColor = clrLabelSetColor
        lblAz_26.BackColor = clrLabelSetColor
        lblSNR_26.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 27 ---------'
        '---------------------------------'
        If lblSV_27.Text = "" Then   'If SV label is blank
            lblPPS_27.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_27.Visible = True
            If lblSNR_27.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 27

        'Set background color for all labels
        lblPPS_27.BackColor = clrLabelSetColor
        lblSV_27.BackColor = clrLabelSetColor
        lblEl_27.BackColor = clrLabelSetColor
        lblAz_27.BackColor = clrLabelSetColor
        lblSNR_27.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 28 ---------'
        '---------------------------------'
        If lblSV_28.Text = "" Then   'If SV label is blank
            lblPPS_28.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_28.Visible = True
            If lblSNR_28.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 28


        'Set background color for all labels
        lblPPS_28.BackColor = clrLabelSetColor
        lblSV_28.BackColor = clrLabelSetColor
        lblEl_28.BackColor = clrLabelSetColor
        lblAz_28.BackColor = clrLabelSetColor
        lblSNR_28.BackColor = clrLabelSetColor


        '---------------------------------'
        '----------- Satellite 29 ---------'
        '---------------------------------'
        If lblSV_29.Text = "" Then   'If SV label is blank
            lblPPS_29.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_29.Visible = True
            If lblSNR_29.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 29

        'Set background color for all labels
        lblPPS_29.BackColor = clrLabelSetColor
        lblSV_29.BackColor = clrLabelSetColor
        lblEl_29.BackColor = clrLabelSetColor
        lblAz_29.BackColor = clrLabelSetColor
        lblSNR_29.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 30 ---------'
        '---------------------------------'
        If lblSV_30.Text = "" Then   'If SV label is blank
            lblPPS_30.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_30.Visible = True
            If lblSNR_30.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 30

        'Set background color for all labels
        lblPPS_30.BackColor = clrLabelSetColor
        lblSV_30.BackColor = clrLabelSetColor
        lblEl_30.BackColor = clrLabelSetColor
        lblAz_30.BackColor = clrLabelSetColor
        lblSNR_30.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 31 ---------'
        '---------------------------------'
        If lblSV_31.Text = "" Then   'If SV label is blank
            lblPPS_31.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_31.Visible = True
            If lblSNR_31.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 31

        'Set background color for all labels
        lblPPS_31.BackColor = clrLabelSetColor
        lblSV_31.BackColor = clrLabelSetColor
        lblEl_31.BackColor = clrLabelSetColor
        lblAz_31.BackColor = clrLabelSetColor
        lblSNR_31.BackColor = clrLabelSetColor

        '---------------------------------'
        '----------- Satellite 32 ---------'
        '---------------------------------'
        If lblSV_32.Text = "" Then   'If SV label is blank
            ' This is the last row this method colours; only rows 1 to 32 are handled.
            lblPPS_32.Visible = False
            clrLabelSetColor = clrUnusedBack
        Else    '---SV label is not blank---'
            lblPPS_32.Visible = True
            If lblSNR_32.Text = "" Then      '--Second check whether SNR label is blank--'
                clrLabelSetColor = clrNoSignalRed      'Set to red
            Else        '--- SNR label is not blank---'
                clrLabelSetColor = clrSNR_YellowFill     'set SNR val to yellow
            End If      'End second check
        End If      'end All Checks for Satellite 32

        'Set background color for all labels
        lblPPS_32.BackColor = clrLabelSetColor
        lblSV_32.BackColor = clrLabelSetColor
        lblEl_32.BackColor = clrLabelSetColor
        lblAz_32.BackColor = clrLabelSetColor
        lblSNR_32.BackColor = clrLabelSetColor

    End Sub

    'Sets the labels of the satellite used in the fix to green
    Private Sub SetUsedSatColor(SatUsed As String)
        'Exit if not used
        If SatUsed = "" Then
            ' Without this exit, a blank SatUsed would equal the text of the first blank SV label
            ' and paint that unused row green.
            Exit Sub
        End If

        ' Nothing in this method resets colours, and each call marks at most one row. Marking
        ' several used satellites takes one call per satellite after SetUnusedSatColor. Rows
        ' turned green by earlier calls stay green until SetUnusedSatColor runs again.
        Dim clrUsedGreen As Color = Color.FromArgb(81, 165, 69)

        ' Select Case runs only the first Case whose label text equals SatUsed. If two rows show
        ' the same SV number, only the lower-numbered row turns green, and the other keeps the
        ' colour SetUnusedSatColor gave it.
        Select Case SatUsed

            ' The match is plain string equality on the label text, so the SV number passed in
            ' must be written the same way as in the SV labels. For example, "5" does not match a
            ' label showing "05", and text with a trailing space matches nothing.
            Case lblSV_1.Text
                'Set background color for all labels
                lblPPS_1.BackColor = clrUsedGreen
                lblSV_1.BackColor = clrUsedGreen
                lblEl_1.BackColor = clrUsedGreen
                lblAz_1.BackColor = clrUsedGreen
                lblSNR_1.BackColor = clrUsedGreen

            ' Each Case expression reads the SV label text at the time of the call, so the SV
            ' labels must already hold the current values before this method runs. Each Case must
            ' pair lblSV_n with the labels of the same row n.
            Case lblSV_2.Text
                'Set background color for all labels
                lblPPS_2.BackColor = clrUsedGreen
                lblSV_2.BackColor = clrUsedGreen
                lblEl_2.BackColor = clrUsedGreen
                lblAz_2.BackColor = clrUsedGreen
                lblSNR_2.BackColor = clrUsedGreen

            Case lblSV_3.Text
                'Set background color for all labels
                lblPPS_3.BackColor = clrUsedGreen
                lblSV_3.BackColor = clrUsedGreen
                lblEl_3.BackColor = clrUsedGreen
                lblAz_3.BackColor = clrUsedGreen
                lblSNR_3.BackColor = clrUsedGreen

            Case lblSV_4.Text
                'Set background color for all labels
                lblPPS_4.BackColor = clrUsedGreen
                lblSV_4.BackColor = clrUsedGreen
                lblEl_4.BackColor = clrUsedGreen
                lblAz_4.BackColor = clrUsedGreen
                lblSNR_4.BackColor = clrUsedGreen

            Case lblSV_5.Text
                'Set background color for all labels
                lblPPS_5.BackColor = clrUsedGreen
                lblSV_5.BackColor = clrUsedGreen
                lblEl_5.BackColor = clrUsedGreen
                lblAz_5.BackColor = clrUsedGreen
                lblSNR_5.BackColor = clrUsedGreen

            Case lblSV_6.Text
                'Set background color for all labels
                lblPPS_6.BackColor = clrUsedGreen
                lblSV_6.BackColor = clrUsedGreen
                lblEl_6.BackColor = clrUsedGreen
                lblAz_6.BackColor = clrUsedGreen
                lblSNR_6.BackColor = clrUsedGreen

            Case lblSV_7.Text
                'Set background color for all labels
                lblPPS_7.BackColor = clrUsedGreen
                lblSV_7.BackColor = clrUsedGreen
                lblEl_7.BackColor = clrUsedGreen
                lblAz_7.BackColor = clrUsedGreen
                lblSNR_7.BackColor = clrUsedGreen

            Case lblSV_8.Text
                'Set background color for all labels
                lblPPS_8.BackColor = clrUsedGreen
                lblSV_8.BackColor = clrUsedGreen
                lblEl_8.BackColor = clrUsedGreen
                lblAz_8.BackColor = clrUsedGreen
                lblSNR_8.BackColor = clrUsedGreen

            Case lblSV_9.Text
                'Set background color for all labels
                lblPPS_9.BackColor = clrUsedGreen
                lblSV_9.BackColor = clrUsedGreen
                lblEl_9.BackColor = clrUsedGreen
                lblAz_9.BackColor = clrUsedGreen
                lblSNR_9.BackColor = clrUsedGreen

            Case lblSV_10.Text
                'Set background color for all labels
                lblPPS_10.BackColor = clrUsedGreen
                lblSV_10.BackColor = clrUsedGreen
                lblEl_10.BackColor = clrUsedGreen
                lblAz_10.BackColor = clrUsedGreen
                lblSNR_10.BackColor = clrUsedGreen

            Case lblSV_11.Text
                'Set background color for all labels
                lblPPS_11.BackColor = clrUsedGreen
                lblSV_11.BackColor = clrUsedGreen
                lblEl_11.BackColor = clrUsedGreen
                lblAz_11.BackColor = clrUsedGreen
                lblSNR_11.BackColor = clrUsedGreen

            Case lblSV_12.Text
                'Set background color for all labels
                lblPPS_12.BackColor = clrUsedGreen
                lblSV_12.BackColor = clrUsedGreen
                lblEl_12.BackColor = clrUsedGreen
                lblAz_12.BackColor = clrUsedGreen
                lblSNR_12.BackColor = clrUsedGreen

            Case lblSV_13.Text
                'Set background color for all labels
                lblPPS_13.BackColor = clrUsedGreen
                lblSV_13.BackColor = clrUsedGreen
                lblEl_13.BackColor = clrUsedGreen
                lblAz_13.BackColor = clrUsedGreen
                lblSNR_13.BackColor = clrUsedGreen

            Case lblSV_14.Text
                'Set background color for all labels
                lblPPS_14.BackColor = clrUsedGreen
                lblSV_14.BackColor = clrUsedGreen
                lblEl_14.BackColor = clrUsedGreen
                lblAz_14.BackColor = clrUsedGreen
                lblSNR_14.BackColor = clrUsedGreen

            Case lblSV_15.Text
                'Set background color for all labels
                lblPPS_15.BackColor = clrUsedGreen
                lblSV_15.BackColor = clrUsedGreen
                lblEl_15.BackColor = clrUsedGreen
                lblAz_15.BackColor = clrUsedGreen
                lblSNR_15.BackColor = clrUsedGreen

            Case lblSV_16.Text
                'Set background color for all labels
                lblPPS_16.BackColor = clrUsedGreen
                lblSV_16.BackColor = clrUsedGreen
                lblEl_16.BackColor = clrUsedGreen
                lblAz_16.BackColor = clrUsedGreen
                lblSNR_16.BackColor = clrUsedGreen

            Case lblSV_17.Text
                'Set background color for all labels
                lblPPS_17.BackColor = clrUsedGreen
                lblSV_17.BackColor = clrUsedGreen
                lblEl_17.BackColor = clrUsedGreen
                lblAz_17.BackColor = clrUsedGreen
                lblSNR_17.BackColor = clrUsedGreen

            Case lblSV_18.Text
                'Set background color for all labels
                lblPPS_18.BackColor = clrUsedGreen
                lblSV_18.BackColor = clrUsedGreen
                lblEl_18.BackColor = clrUsedGreen
                lblAz_18.BackColor = clrUsedGreen
                lblSNR_18.BackColor = clrUsedGreen

            Case lblSV_19.Text
                'Set background color for all labels
                lblPPS_19.BackColor = clrUsedGreen
                lblSV_19.BackColor = clrUsedGreen
                lblEl_19.BackColor = clrUsedGreen
                lblAz_19.BackColor = clrUsedGreen
                lblSNR_19.BackColor = clrUsedGreen

            Case lblSV_20.Text
                'Set background color for all labels
                lblPPS_20.BackColor = clrUsedGreen
                lblSV_20.BackColor = clrUsedGreen
                lblEl_20.BackColor = clrUsedGreen
                lblAz_20.BackColor = clrUsedGreen
                lblSNR_20.BackColor = clrUsedGreen

            Case lblSV_21.Text
                'Set background color for all labels
                lblPPS_21.BackColor = clrUsedGreen
                lblSV_21.BackColor = clrUsedGreen
                lblEl_21.BackColor = clrUsedGreen
                lblAz_21.BackColor = clrUsedGreen
                lblSNR_21.BackColor = clrUsedGreen

            Case lblSV_22.Text
                'Set background color for all labels
                lblPPS_22.BackColor = clrUsedGreen
                lblSV_22.BackColor = clrUsedGreen
                lblEl_22.BackColor = clrUsedGreen
                lblAz_22.BackColor = clrUsedGreen
                lblSNR_22.BackColor = clrUsedGreen

            Case lblSV_23.Text
                'Set background color for all labels
                lblPPS_23.BackColor = clrUsedGreen
                lblSV_23.BackColor = clrUsedGreen
                lblEl_23.BackColor = clrUsedGreen
                lblAz_23.BackColor = clrUsedGreen
                lblSNR_23.BackColor = clrUsedGreen

            Case lblSV_24.Text
                'Set background color for all labels
                lblPPS_24.BackColor = clrUsedGreen
                lblSV_24.BackColor = clrUsedGreen
                lblEl_24.BackColor = clrUsedGreen
                lblAz_24.BackColor = clrUsedGreen
                lblSNR_24.BackColor = clrUsedGreen

            Case lblSV_25.Text
                'Set background color for all labels
                lblPPS_25.BackColor = clrUsedGreen
                lblSV_25.BackColor = clrUsedGreen
                lblEl_25.BackColor = clrUsedGreen
                lblAz_25.BackColor = clrUsedGreen
                lblSNR_25.BackColor = clrUsedGreen

            Case lblSV_26.Text
                'Set background color for all labels
                lblPPS_26.BackColor = clrUsedGreen
                lblSV_26.BackColor = clrUsedGreen
                lblEl_26.BackColor = clrUsedGreen
                lblAz_26.BackColor = clrUsedGreen
                lblSNR_26.BackColor = clrUsedGreen

            Case lblSV_27.Text
                'Set background color for all labels
                lblPPS_27.BackColor = clrUsedGreen
                lblSV_27.BackColor = clrUsedGreen
                lblEl_27.BackColor = clrUsedGreen
                lblAz_27.BackColor = clrUsedGreen
                lblSNR_27.BackColor = clrUsedGreen

            Case lblSV_28.Text
                'Set background color for all labels
                lblPPS_28.BackColor = clrUsedGreen
                lblSV_28.BackColor = clrUsedGreen
                lblEl_28.BackColor = clrUsedGreen
                lblAz_28.BackColor = clrUsedGreen
                lblSNR_28.BackColor = clrUsedGreen

            Case lblSV_29.Text
                'Set background color for all labels
                lblPPS_29.BackColor = clrUsedGreen
                lblSV_29.BackColor = clrUsedGreen
                lblEl_29.BackColor = clrUsedGreen
                lblAz_29.BackColor = clrUsedGreen
                lblSNR_29.BackColor = clrUsedGreen

            Case lblSV_30.Text
                'Set background color for all labels
                lblPPS_30.BackColor = clrUsedGreen
                lblSV_30.BackColor = clrUsedGreen
                lblEl_30.BackColor = clrUsedGreen
                lblAz_30.BackColor = clrUsedGreen
                lblSNR_30.BackColor = clrUsedGreen

            Case lblSV_31.Text
                'Set background color for all labels
                lblPPS_31.BackColor = clrUsedGreen
                lblSV_31.BackColor = clrUsedGreen
                lblEl_31.BackColor = clrUsedGreen
                lblAz_31.BackColor = clrUsedGreen
                lblSNR_31.BackColor = clrUsedGreen

            ' If SatUsed matches none of the 32 SV labels, nothing is changed and no error is
            ' raised.
            Case lblSV_32.Text
                'Set background color for all labels
                lblPPS_32.BackColor = clrUsedGreen
                lblSV_32.BackColor = clrUsedGreen
                lblEl_32.BackColor = clrUsedGreen
                lblAz_32.BackColor = clrUsedGreen
                lblSNR_32.BackColor = clrUsedGreen

        End Select

    End Sub

#End Region

End Class
