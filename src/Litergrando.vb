''' <summary>
''' Lets the user pick a type size of 8, 10, 12 or 14 points and stores that size with a matching
''' count in a one-record random-access file. The shared BLD value selects one of three count
''' tables. Load uses that table for the labels and OK uses it for the stored count, and the 1.4
''' value also switches the layout to bold fonts. Load preselects the option matching the shared
''' Punt value. OK writes Punt and FW back and closes with an OK result, and a count typed in the
''' box between 20 and 40 replaces the table count.
''' </summary>
Public Class Litergrando
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The default table is set first and the BLD 1.2 and 1.4 blocks below overwrite it, so for
        ' BLD 1.2 with 10 points FW goes from 37 to 27.
        If Option8.Checked Then
            Punt = 8.0! : FW = 40
        End If
        If Option10.Checked Then
            Punt = 10.0! : FW = 37
        End If
        If Option12.Checked Then
            Punt = 12.0! : FW = 29
        End If
        If Option14.Checked Then
            Punt = 14.0! : FW = 24
        End If

        ' Each test looks only at its own option, so if no option is checked Punt and FW keep the
        ' values they had when the dialog opened.
        If BLD = 1.2 Then
            If Option8.Checked Then
                Punt = 8.0! : FW = 37
            End If
            If Option10.Checked Then
                Punt = 10.0! : FW = 27
            End If
            If Option12.Checked Then
                Punt = 12.0! : FW = 23
            End If
            If Option14.Checked Then
                Punt = 14.0! : FW = 20
            End If
        End If

        If BLD = 1.4 Then
            If Option8.Checked Then
                Punt = 8.0! : FW = 29
            End If
            If Option10.Checked Then
                Punt = 10.0! : FW = 23
            End If
            If Option12.Checked Then
                Punt = 12.0! : FW = 19
            End If
            If Option14.Checked Then
                Punt = 14.0! : FW = 17
            End If
        End If


        ' Val reads only the leading number, so "25x" gives 25. A count outside the 20-40 that the
        ' dialog shows, or text without digits, keeps the count of the chosen size.
        If Val(Me.TextBox3.Text) >= 20 And Val(Me.TextBox3.Text) <= 40 Then
            ' This runs after every table, so a valid typed count wins over the count of any
            ' chosen size; 12 points with "25" in the box stores FW 25.
            FW = Val(Me.TextBox3.Text)
        End If

        ' Closing file number 1 first frees it in case it was left open, so FileOpen does not fail
        ' on a number already in use.
        FileClose(1)
        FileOpen(1, "XX.TXT", OpenMode.Random)
        Gegevensindex1.FW = FW : Gegevensindex1.Punt = Punt
        ' With no record number, FilePut writes at the current record, which right after opening
        ' is the first, so each OK replaces the same single record.
        FilePut(1, Gegevensindex1)
        FileClose(1)


        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Litergrando_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If BLD = 1.2 Then
        End If

        If BLD = 1.4 Then
            TextBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            TextBox8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            TextBox10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            TextBox12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            TextBox14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End If

        ' A zero Punt means no size has been chosen yet, so 12 points is preselected; any other
        ' value outside 8, 10, 12 and 14 leaves every option unchecked and no label red.
        If Punt = 0 Then
            Punt = 12.0!
        End If
        ' Only the label of the preselected size turns red and the other three turn black, marking
        ' the current choice.
        If Punt = 8 Then
            Option8.Checked = True
            TextBox8.ForeColor = System.Drawing.Color.Red

            TextBox10.ForeColor = System.Drawing.Color.Black

            TextBox12.ForeColor = System.Drawing.Color.Black

            TextBox14.ForeColor = System.Drawing.Color.Black
        End If
        If Punt = 10 Then

            Option10.Checked = True
            TextBox8.ForeColor = System.Drawing.Color.Black

            TextBox10.ForeColor = System.Drawing.Color.Red

            TextBox12.ForeColor = System.Drawing.Color.Black

            TextBox14.ForeColor = System.Drawing.Color.Black
        End If
        If Punt = 12 Then

            Option12.Checked = True
            TextBox8.ForeColor = System.Drawing.Color.Black

            TextBox10.ForeColor = System.Drawing.Color.Black

            TextBox12.ForeColor = System.Drawing.Color.Red

            TextBox14.ForeColor = System.Drawing.Color.Black
        End If
        If Punt = 14 Then

            Option14.Checked = True
            TextBox8.ForeColor = System.Drawing.Color.Black

            TextBox10.ForeColor = System.Drawing.Color.Black

            TextBox12.ForeColor = System.Drawing.Color.Black

            TextBox14.ForeColor = System.Drawing.Color.Red
        End If

        ' These labels repeat the default counts of the OK handler and are overwritten below for
        ' BLD 1.2 and 1.4, so any change to a table must be made in both handlers or the labels
        ' will show counts that OK does not store.
        TextBox8.Text = "      8 pont = " + "40 szó" : TextBox10.Text = "    10 pont = " + "37 szó" : TextBox12.Text = "    12 pont = " + "29 szó" : TextBox14.Text = "    14 pont = " + "24 szó"

        If BLD = 1.2 Then
            TextBox8.Text = "      8 pont = " + "37 szó" : TextBox10.Text = "    10 pont = " + "27 szó" : TextBox12.Text = "    12 pont = " + "23 szó" : TextBox14.Text = "    14 pont = " + "20 szó"
        End If

        If BLD = 1.4 Then
            ' The 1.4 layout also enlarges the OK button and makes the option captions bold,
            ' matching the label boxes set bold above.
            OK_Button.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))

            Option8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
            Option10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
            Option12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))
            Option14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(1, Byte))

            TextBox8.Text = "      8 pont = " + "29 szó" : TextBox10.Text = "    10 pont = " + "23 szó" : TextBox12.Text = "    12 pont = " + "19 szó" : TextBox14.Text = "    14 pont = " + "17 szó"
        End If
    End Sub
End Class
