' Loads the main form's controls from a list of strings read from the device, where each list
' position holds one fixed setting: versions at 0, recipient names, numbers and descriptions at 1
' to 36, alarm blocks at 37 to 82, then access, radio, input, sensor, GPRS, notes and clock
' settings up to 118, and a final entry at ULTIMO_PARAMETRO. The form is reset through
' BorrarInformacionFormulario first, then each entry is copied, split or converted into its
' control. An entry equal to "NULL" in any letter case is skipped for text fields, though several
' numeric fields reset to zero on it. The current position is kept in idx so that any runtime
' error can be reported with that position, and the user can choose to skip that step and go on or
' to stop loading.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports DevComponents.DotNetBar.SuperGrid


Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Rellena los datos del formulario cuyos valores se han leido del dispositivo
    ''' </summary>
    ''' <param name="Lista">Datos del dispositivo</param>
    Private Sub RellenarFormularioconLista(ByVal Lista As List(Of String))

        ' Any runtime error jumps to ErrorHandler, including an index past the end of Lista, so
        ' the list must reach ULTIMO_PARAMETRO for every field to load. Text that does not convert
        ' and values that a numeric control rejects also land there.
        On Error GoTo ErrorHandler

        ' Set before each read so the error message names the list position being processed when
        ' the failure happened.
        Dim idx As Integer = 0
        ' Receives the raw tenths divided by 10 for the input and sensor times before they go into
        ' their numeric controls.
        Dim Temporal As Decimal = 0

        ' Runs before any field is written, so whatever it leaves in a control stays there
        ' wherever the matching list entry is "NULL" or is skipped.
        BorrarInformacionFormulario()

        'Por el talland se lee 
        ' BA 01 00 01 01 00 01 00

        ' Revision 03 00 01 13 01 00 00 00 

        'Versiones-------------------------------------------------------------------

        idx = 0
        ' The version entry must have at least eight characters; it is read as four two-character
        ' groups. For example "01020304" gives hardware "01.02" and firmware "03.04". A shorter
        ' entry leaves both boxes as they were.
        If Lista.Item(idx).ToUpper <> "NULL" And Lista.Item(idx).Length >= 8 Then
            txtVhardware.Text = Lista.Item(idx).Substring(0, 2) & "." & Lista.Item(idx).Substring(2, 2)
            txtVfirmware.Text = Lista.Item(idx).Substring(4, 2) & "." & Lista.Item(idx).Substring(6, 2)
        End If

        'Números de teléfono --------------------------------------------------------------------------
        'Nombre destinatario 1
        idx = 1
        ' Each entry is compared upper-cased against "NULL", so "null" or "Null" are skipped too.
        ' Accepted values are trimmed before display. Odd positions 1 to 23 hold names and even
        ' positions 2 to 24 hold numbers, for recipients 1 to 12 in order.
        If Lista.Item(1).ToUpper <> "NULL" Then txtNombreDestinatario1.Text = Lista.Item(1).Trim
        'Número del destinatario 1
        idx = 2
        If Lista.Item(2).ToUpper <> "NULL" Then txtNumeroDestinatario1.Text = Lista.Item(2).Trim
        'Nombre destinatario 2
        idx = 3
        If Lista.Item(3).ToUpper <> "NULL" Then txtNombreDestinatario2.Text = Lista.Item(3).Trim
        'Número del destinatario 2
        idx = 4
        If Lista.Item(4).ToUpper <> "NULL" Then txtNumeroDestinatario2.Text = Lista.Item(4).Trim
        'Nombre destinatario 3
        idx = 5
        If Lista.Item(5).ToUpper <> "NULL" Then txtNombreDestinatario3.Text = Lista.Item(5).Trim
        'Número del destinatario 3
        idx = 6
        If Lista.Item(6).ToUpper <> "NULL" Then txtNumeroDestinatario3.Text = Lista.Item(6).Trim
        'Nombre destinatario 4
        idx = 7
        If Lista.Item(7).ToUpper <> "NULL" Then txtNombreDestinatario4.Text = Lista.Item(7).Trim
        'Número del destinatario 4
        idx = 8
        If Lista.Item(8).ToUpper <> "NULL" Then txtNumeroDestinatario4.Text = Lista.Item(8).Trim
        'Nombre destinatario 5
        idx = 9
        If Lista.Item(9).ToUpper <> "NULL" Then txtNombreDestinatario5.Text = Lista.Item(9).Trim
        'Número del destinatario 5
        idx = 10
        If Lista.Item(10).ToUpper <> "NULL" Then txtNumeroDestinatario5.Text = Lista.Item(10).Trim
        'Nombre destinatario 6
        idx = 11
        If Lista.Item(11).ToUpper <> "NULL" Then txtNombreDestinatario6.Text = Lista.Item(11).Trim
        'Número del destinatario 6
        idx = 12
        If Lista.Item(12).ToUpper <> "NULL" Then txtNumeroDestinatario6.Text = Lista.Item(12).Trim

        'Nombre destinatario 7
        idx = 13
        If Lista.Item(13).ToUpper <> "NULL" Then txtNombreDestinatario7.Text = Lista.Item(13).Trim
        'Número del destinatario 7
        idx = 14
        If Lista.Item(14).ToUpper <> "NULL" Then txtNumeroDestinatario7.Text = Lista.Item(14).Trim
        'Nombre destinatario 8
        idx = 15
        If Lista.Item(15).ToUpper <> "NULL" Then txtNombreDestinatario8.Text = Lista.Item(15).Trim
        'Número del destinatario 8
        idx = 16
        If Lista.Item(16).ToUpper <> "NULL" Then txtNumeroDestinatario8.Text = Lista.Item(16).Trim
        'Nombre destinatario 9
        idx = 17
        If Lista.Item(17).ToUpper <> "NULL" Then txtNombreDestinatario9.Text = Lista.Item(17).Trim
        'Número del destinatario 9
        idx = 18
        If Lista.Item(18).ToUpper <> "NULL" Then txtNumeroDestinatario9.Text = Lista.Item(18).Trim
        'Nombre destinatario 10
        idx = 19
        If Lista.Item(19).ToUpper <> "NULL" Then txtNombreDestinatario10.Text = Lista.Item(19).Trim
        'Número del destinatario 10
        idx = 20
        If Lista.Item(20).ToUpper <> "NULL" Then txtNumeroDestinatario10.Text = Lista.Item(20).Trim
        'Nombre destinatario 11
        idx = 21
        If Lista.Item(21).ToUpper <> "NULL" Then txtNombreDestinatario11.Text = Lista.Item(21).Trim
        'Número del destinatario 11
        idx = 22
        If Lista.Item(22).ToUpper <> "NULL" Then txtNumeroDestinatario11.Text = Lista.Item(22).Trim
        'Nombre destinatario 12
        idx = 23
        If Lista.Item(23).ToUpper <> "NULL" Then txtNombreDestinatario12.Text = Lista.Item(23).Trim
        'Número del destinatario 12
        idx = 24
        If Lista.Item(24).ToUpper <> "NULL" Then txtNumeroDestinatario12.Text = Lista.Item(24).Trim

        ' Runs only after all twelve name boxes are loaded, passing each name box's current text,
        ' including any left in place because its entry was "NULL". It also runs before the alarm
        ' recipient entries at 39, 43, 47 and later are applied.
        RellenarTokenEditorDestinatarios(txtNombreDestinatario1.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario2.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario3.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario4.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario5.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario6.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario7.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario8.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario9.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario10.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario11.Text)
        RellenarTokenEditorDestinatarios(txtNombreDestinatario12.Text)

        'Descripcion destinatario 1
        idx = 25
        ' Positions 25 to 36 hold the descriptions for recipients 1 to 12, in the same order as
        ' the names.
        If Lista.Item(25).ToUpper <> "NULL" Then txtDescripccionDestinatario1.Text = Lista.Item(25).Trim
        'Descripcion destinatario 2
        idx = 26
        If Lista.Item(26).ToUpper <> "NULL" Then txtDescripccionDestinatario2.Text = Lista.Item(26).Trim
        'Descripcion destinatario 3
        idx = 27
        If Lista.Item(27).ToUpper <> "NULL" Then txtDescripccionDestinatario3.Text = Lista.Item(27).Trim
        'Descripcion destinatario 4
        idx = 28
        If Lista.Item(28).ToUpper <> "NULL" Then txtDescripccionDestinatario4.Text = Lista.Item(28).Trim
        'Descripcion destinatario 5
        idx = 29
        If Lista.Item(29).ToUpper <> "NULL" Then txtDescripccionDestinatario5.Text = Lista.Item(29).Trim
        'Descripcion destinatario 6
        idx = 30
        If Lista.Item(30).ToUpper <> "NULL" Then txtDescripccionDestinatario6.Text = Lista.Item(30).Trim
        'Descripcion destinatario 7
        idx = 31
        If Lista.Item(31).ToUpper <> "NULL" Then txtDescripccionDestinatario7.Text = Lista.Item(31).Trim
        'Descripcion destinatario 8
        idx = 32
        If Lista.Item(32).ToUpper <> "NULL" Then txtDescripccionDestinatario8.Text = Lista.Item(32).Trim
        'Descripcion destinatario 9
        idx = 33
        If Lista.Item(33).ToUpper <> "NULL" Then txtDescripccionDestinatario9.Text = Lista.Item(33).Trim
        'Descripcion destinatario 10
        idx = 34
        If Lista.Item(34).ToUpper <> "NULL" Then txtDescripccionDestinatario10.Text = Lista.Item(34).Trim
        'Descripcion destinatario 11
        idx = 35
        If Lista.Item(35).ToUpper <> "NULL" Then txtDescripccionDestinatario11.Text = Lista.Item(35).Trim
        'Descripcion destinatario 12
        idx = 36
        If Lista.Item(36).ToUpper <> "NULL" Then txtDescripccionDestinatario12.Text = Lista.Item(36).Trim


        'Alarmas--------------------------------------------------------------------------------------------
        '-----------------------------------------------------------------------------------------------------

        'Rotura cadena
        idx = 37
        ' Each alarm from here to Externa 4 uses four consecutive entries: active message,
        ' inactive message, recipient list passed to EstablecerDestinatariosAlarma with that
        ' alarm's token editor, and a two-character flag string for the CC1 and CC2 boxes.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeRoturaCadenaActivo.Text = Lista.Item(idx).Trim

        idx = 38
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeRoturaCadenaINActivo.Text = Lista.Item(idx).Trim

        idx = 39
        ' The raw, untrimmed entry is passed on together with the token editor for this alarm, and
        ' EstablecerDestinatariosAlarma interprets it.
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatariosRoturaCadena)

        idx = 40
        If Lista.Item(idx).ToUpper <> "NULL" Then
            ' Strings shorter than two characters leave both boxes untouched. Mid is 1-based, so
            ' character 1 drives CC1 and character 2 drives CC2. For example "10" checks CC1 and
            ' unchecks CC2. Any character other than "1", such as "0", unchecks its box.
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkRoturaCadenaCC1.CheckState = CheckState.Checked
                Else
                    chkRoturaCadenaCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkRoturaCadenaCC2.CheckState = CheckState.Checked
                Else
                    chkRoturaCadenaCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Bateria baja
        idx = 41
        ' Low battery block at positions 41 to 44, laid out the same way as the chain break block.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeBateriabajaActivo.Text = Lista.Item(idx).Trim

        idx = 42
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeBateriabajaINActivo.Text = Lista.Item(idx).Trim

        idx = 43
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioBateriaBaja)

        idx = 44
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkBateriaBajaCC1.CheckState = CheckState.Checked
                Else
                    chkBateriaBajaCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkBateriaBajaCC2.CheckState = CheckState.Checked
                Else
                    chkBateriaBajaCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Luz apagada
        idx = 45
        ' Light off block at positions 45 to 48.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeLuzApagadaActivo.Text = Lista.Item(idx).Trim

        idx = 46
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeLuzApagadaINActivo.Text = Lista.Item(idx).Trim

        idx = 47
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioLuzApagada)

        idx = 48
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkLuzApagadaCC1.CheckState = CheckState.Checked
                Else
                    chkLuzApagadaCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkLuzApagadaCC2.CheckState = CheckState.Checked
                Else
                    chkLuzApagadaCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Intensidad corona
        idx = 49
        ' Crown intensity block at positions 49 to 52.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeIntensidadCoronaActivo.Text = Lista.Item(idx).Trim

        idx = 50
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeIntensidadCoronaINActivo.Text = Lista.Item(idx).Trim

        idx = 51
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioIntensidadCorona)

        idx = 52
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkIntensidadCoronaCC1.CheckState = CheckState.Checked
                Else
                    chkIntensidadCoronaCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkIntensidadCoronaCC2.CheckState = CheckState.Checked
                Else
                    chkIntensidadCoronaCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Fallo Destellador
        idx = 53
        ' Flasher failure block at positions 53 to 56.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeFalloDestelladorActivo.Text = Lista.Item(idx).Trim

        idx = 54
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeFalloDestelladorINActivo.Text = Lista.Item(idx).Trim

        idx = 55
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioFalloDestellador)

        idx = 56
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkFalloDestelladorCC1.CheckState = CheckState.Checked
                Else
                    chkFalloDestelladorCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkFalloDestelladorCC2.CheckState = CheckState.Checked
                Else
                    chkFalloDestelladorCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Destellador erroneo
        idx = 57
        ' Wrong flash block at positions 57 to 60.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeDestelloErroneoActivo.Text = Lista.Item(idx).Trim

        idx = 58
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeDestelloErroneoINActivo.Text = Lista.Item(idx).Trim

        idx = 59
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioDestelloErroneo)

        idx = 60
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkDestelloErroneoCC1.CheckState = CheckState.Checked
                Else
                    chkDestelloErroneoCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkDestelloErroneoCC2.CheckState = CheckState.Checked
                Else
                    chkDestelloErroneoCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Externa 1
        idx = 61
        ' External input 1 block at positions 61 to 64. Inputs 2, 3 and 4 follow at 65, 69 and 73,
        ' each four entries long.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna1Activo.Text = Lista.Item(idx).Trim

        idx = 62
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna1INActivo.Text = Lista.Item(idx).Trim

        idx = 63
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioExterna1)

        idx = 64
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkExterna1CC1.CheckState = CheckState.Checked
                Else
                    chkExterna1CC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkExterna1CC2.CheckState = CheckState.Checked
                Else
                    chkExterna1CC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        ' External input 2: active and inactive messages, recipients and CC flags at positions 65
        ' to 68.
        idx = 65
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna2Activo.Text = Lista.Item(idx).Trim

        idx = 66
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna2INActivo.Text = Lista.Item(idx).Trim

        idx = 67
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioExterna2)

        idx = 68
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkExterna2CC1.CheckState = CheckState.Checked
                Else
                    chkExterna2CC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkExterna2CC2.CheckState = CheckState.Checked
                Else
                    chkExterna2CC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        ' External input 3 at positions 69 to 72.
        idx = 69
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna3Activo.Text = Lista.Item(idx).Trim

        idx = 70
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna3INActivo.Text = Lista.Item(idx).Trim

        idx = 71
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioExterna3)

        idx = 72
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkExterna3CC1.CheckState = CheckState.Checked
                Else
                    chkExterna3CC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkExterna3CC2.CheckState = CheckState.Checked
                Else
                    chkExterna3CC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        ' External input 4 at positions 73 to 76.
        idx = 73
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna4Activo.Text = Lista.Item(idx).Trim

        idx = 74
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajeExterna4INActivo.Text = Lista.Item(idx).Trim

        idx = 75
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioExterna4)

        idx = 76
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkExterna4CC1.CheckState = CheckState.Checked
                Else
                    chkExterna4CC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkExterna4CC2.CheckState = CheckState.Checked
                Else
                    chkExterna4CC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Paso noche día
        idx = 77
        ' The night to day and day to night blocks have three entries each, with no inactive
        ' message: message, recipients and CC flags. They take positions 77 to 79 and 80 to 82.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajepasoNocheDia.Text = Lista.Item(idx).Trim

        idx = 78
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioAlarmaNocheDia)

        idx = 79
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkNocheDiaCC1.CheckState = CheckState.Checked
                Else
                    chkNocheDiaCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkNocheDiaCC2.CheckState = CheckState.Checked
                Else
                    chkNocheDiaCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Paso día noche
        idx = 80
        ' Day to night block at positions 80 to 82, laid out like the night to day block above it.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtMensajepasoDiaNoche.Text = Lista.Item(idx).Trim

        idx = 81
        If Lista.Item(idx).ToUpper <> "NULL" Then EstablecerDestinatariosAlarma(Lista.Item(idx), Me.tkeDestinatarioAlarmaDiaNoche)

        idx = 82
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If Lista.Item(idx).Length >= 2 Then

                If Mid(Lista.Item(idx), 1, 1) = "1" Then
                    chkDiaNocheCC1.CheckState = CheckState.Checked
                Else
                    chkDiaNocheCC1.CheckState = CheckState.Unchecked
                End If

                If Mid(Lista.Item(idx), 2, 1) = "1" Then
                    chkDiaNocheCC2.CheckState = CheckState.Checked
                Else
                    chkDiaNocheCC2.CheckState = CheckState.Unchecked
                End If

            End If
        End If

        'Password
        idx = 83
        If Lista.Item(idx).ToUpper <> "NULL" Then txtClaveAcceso.Text = Lista.Item(idx).Trim

        'Identificador Baliza
        idx = 84
        If Lista.Item(idx).ToUpper <> "NULL" Then txtIdentificadorBaliza.Text = Lista.Item(idx).Trim

        'Numero Estacion
        idx = 85
        ' The Else belongs to the inner If. A "NULL" entry leaves the control unchanged, while a
        ' non-numeric entry sets it to 0. A numeric string is converted implicitly to the
        ' control's Value. A number outside the control's Minimum and Maximum raises an error that
        ' goes to ErrorHandler.
        If Lista.Item(idx).ToUpper <> "NULL" Then If IsNumeric(Lista.Item(idx)) Then nudNumeroEstacion.Value = Lista.Item(idx) Else nudNumeroEstacion.Value = 0

        'Maximo mensajes dia
        idx = 86
        If Lista.Item(idx).ToUpper <> "NULL" Then If IsNumeric(Lista.Item(idx)) Then nudMaxMensajesDia.Value = Lista.Item(idx) Else nudMaxMensajesDia.Value = 0

        'UnidadesGPS
        idx = 87
        ' The numeric text is used directly as the combo index, so "2" selects the third item. A
        ' non-numeric value leaves the selection unchanged.
        If Lista.Item(idx).ToUpper <> "NULL" Then If IsNumeric(Lista.Item(idx)) Then cmbUnidadesGPS.SelectedIndex = Lista.Item(idx)

        'Funcionalidad
        '01010101
        idx = 88
        If Lista.Item(idx).ToUpper <> "NULL" Then
            If IsNumeric(Lista.Item(idx)) Then
                ' The number is written in base 2 and left-padded to eight digits, so position 8
                ' is the lowest bit. For example "5" gives "101", then "00000101", which sets Ex1
                ' to 1, Ex2 to 0, Ex3 to 1 and Ex4 to 0. The upper four bits are not read.
                Dim Binario As String = Convert.ToString(CInt(Lista.Item(idx)), 2)

                Binario = Binario.PadLeft(8, "0"c)

                cmbFuncionalidadEx1.SelectedIndex = Mid(Binario, 8, 1)
                cmbFuncionalidadEx2.SelectedIndex = Mid(Binario, 7, 1)
                cmbFuncionalidadEx3.SelectedIndex = Mid(Binario, 6, 1)
                cmbFuncionalidadEx4.SelectedIndex = Mid(Binario, 5, 1)

            End If
        End If

        'Radio borneo
        idx = 89
        ' Same nested-If rule as the station number: "NULL" keeps the value and non-numeric text
        ' sets 0.
        If Lista.Item(idx).ToUpper <> "NULL" Then If IsNumeric(Lista.Item(idx)) Then nudRadioBorneo.Value = Lista.Item(idx) Else nudRadioBorneo.Value = 0


        'Tiempo Ex1
        idx = 90
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            ' The device sends tenths, so "25" becomes 2.5. Because both conditions form one test,
            ' a "NULL" or non-numeric entry takes the Else branch and sets the control to 0.
            Temporal = CInt(Lista.Item(idx)) / 10
            nudTiempoE1.Value = Temporal
        Else
            nudTiempoE1.Value = 0.0
        End If

        'Tiempo Ex2
        idx = 91
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            Temporal = CInt(Lista.Item(idx)) / 10
            nudTiempoE2.Value = Temporal
        Else
            nudTiempoE2.Value = 0.0
        End If

        'Tiempo Ex3
        idx = 92
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            Temporal = CInt(Lista.Item(idx)) / 10
            nudTiempoE3.Value = Temporal
        Else
            nudTiempoE3.Value = 0.0
        End If

        'Tiempo Ex4
        idx = 93
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            Temporal = CInt(Lista.Item(idx)) / 10
            nudTiempoE4.Value = Temporal
        Else
            nudTiempoE4.Value = 0.0
        End If

        'Tipo Ex1
        idx = 94
        ' Each of the first four digits is one input type, used as a combo index. For example
        ' "1203" sets E1 to 1, E2 to 2, E3 to 0 and E4 to 3. With fewer than four characters, Mid
        ' returns an empty string, its conversion to an index fails, and control moves to
        ' ErrorHandler.
        If Lista.Item(idx).ToUpper <> "NULL" Then

            If IsNumeric(Lista.Item(idx)) Then

                cmbTipoE1.SelectedIndex = Mid(Lista.Item(idx), 1, 1)
                cmbTipoE2.SelectedIndex = Mid(Lista.Item(idx), 2, 1)
                cmbTipoE3.SelectedIndex = Mid(Lista.Item(idx), 3, 1)
                cmbTipoE4.SelectedIndex = Mid(Lista.Item(idx), 4, 1)
            End If
        End If

        'Modo operacion
        idx = 95
        ' Characters 1 to 8 map to the eight band mode boxes in order. A "1" checks a box and
        ' anything else unchecks it, so "10000000" checks only EGSM. Positions past the end of a
        ' shorter string read as empty and uncheck their boxes.
        If Lista.Item(idx).ToUpper <> "NULL" Then

            If IsNumeric(Lista.Item(idx)) Then
                If Mid(Lista.Item(idx), 1, 1) = "1" Then chkEGSM_Mode.CheckState = CheckState.Checked Else chkEGSM_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 2, 1) = "1" Then chkDCS_Mode.CheckState = CheckState.Checked Else chkDCS_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 3, 1) = "1" Then chkGSM850_Mode.CheckState = CheckState.Checked Else chkGSM850_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 4, 1) = "1" Then chkPCS_Mode.CheckState = CheckState.Checked Else chkPCS_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 5, 1) = "1" Then chkEGSM_DCS_Mode.CheckState = CheckState.Checked Else chkEGSM_DCS_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 6, 1) = "1" Then chkGSM850_PCS_Mode.CheckState = CheckState.Checked Else chkGSM850_PCS_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 7, 1) = "1" Then chkEGSM_PCS_Mode.CheckState = CheckState.Checked Else chkEGSM_PCS_Mode.CheckState = CheckState.Unchecked
                If Mid(Lista.Item(idx), 8, 1) = "1" Then chkAllBandsMode.CheckState = CheckState.Checked Else chkAllBandsMode.CheckState = CheckState.Unchecked
            End If
        End If

        'PIN
        idx = 96
        If Lista.Item(idx).ToUpper <> "NULL" Then txtPIN.Text = Lista.Item(idx).Trim

        'PUK
        idx = 97
        If Lista.Item(idx).ToUpper <> "NULL" Then txtPuk.Text = Lista.Item(idx).Trim

        'Tiempo ON GSM
        idx = 98
        ' With both conditions in one test, "NULL" or non-numeric text sets 0 here rather than
        ' keeping the previous value. The same applies to the OFF time and the resend time below.
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then nudTiempoONGsm.Value = Lista.Item(idx) Else nudTiempoONGsm.Value = 0

        'Tiempo OFF GSM
        idx = 99
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then nudTiempoOFFGsm.Value = Lista.Item(idx) Else nudTiempoOFFGsm.Value = 0

        'Tiempo Reenvio alarma Roturacadena
        idx = 100
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then nudTiempoReenvioAlarmaRoturacadena.Value = Lista.Item(idx) Else nudTiempoReenvioAlarmaRoturacadena.Value = 0

        'Solo falta leer el GPS que esta mezclado al final
        idx = 101
        ' Only the first character counts: "1" checks GPS, and any other value, including "NULL",
        ' unchecks it.
        If Lista.Item(idx).ToUpper <> "NULL" And Lista.Item(idx)(0) = "1" Then chkGPS.CheckState = CheckState.Checked Else chkGPS.CheckState = CheckState.Unchecked


        'Sensores
        idx = 102
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            ' The sensor type entry is used directly as the combo index. A "NULL" or non-numeric
            ' entry leaves the selection unchanged.
            cmbTipoS1.SelectedIndex = Lista.Item(idx)
        End If

        idx = 103
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then
            ' The sensor time is also in tenths, so "7" shows as 0.7. Otherwise the control is set
            ' to 0.
            Temporal = CInt(Lista.Item(idx)) / 10
            nudTiempoS1.Value = Temporal
        Else
            nudTiempoS1.Value = 0.0
        End If

        'APN
        idx = 104
        If Lista.Item(idx).ToUpper <> "NULL" Then txtAPN.Text = Lista.Item(idx).Trim

        'UsuarioGPRS
        idx = 105
        If Lista.Item(idx).ToUpper <> "NULL" Then txtUsuarioGPRS.Text = Lista.Item(idx).Trim

        'PasswordGPRS
        idx = 106
        If Lista.Item(idx).ToUpper <> "NULL" Then txtPasswordGPRS.Text = Lista.Item(idx).Trim

        'IPService
        idx = 107
        ' The IP control takes the trimmed text through its Value property.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtIPServerGPRS.Value = Lista.Item(idx).Trim
        ' idx moves to 108 before the refresh, so an error raised by the refresh is reported under
        ' the port's position.
        idx = 108
        txtIPServerGPRS.Refresh()

        'Puerto
        If Lista.Item(idx).ToUpper <> "NULL" And IsNumeric(Lista.Item(idx)) Then nudPuertoGRPS.Value = Lista.Item(idx) Else nudPuertoGRPS.Value = 0

        'Notas
        '109, 110, 111 y 112
        idx = 109
        ' The notes are split over positions 109 to 112 and joined with no separator after
        ' trimming each part. For example "abc " and " def" give "abcdef". A "NULL" part is
        ' skipped while later parts still append. If 109 is "NULL", the parts are appended to
        ' whatever the box already held.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtNotas.Text = Lista.Item(idx).Trim

        idx = 110
        If Lista.Item(idx).ToUpper <> "NULL" Then txtNotas.Text = txtNotas.Text & Lista.Item(idx).Trim

        idx = 111
        If Lista.Item(idx).ToUpper <> "NULL" Then txtNotas.Text = txtNotas.Text & Lista.Item(idx).Trim

        idx = 112
        If Lista.Item(idx).ToUpper <> "NULL" Then txtNotas.Text = txtNotas.Text & Lista.Item(idx).Trim

        idx = 113
        ' AndAlso stops at a "NULL" entry before IsNumeric runs. The number is the index of the
        ' month in which the clock goes forward. Position 114 does the same for the month in which
        ' it goes back.
        If Lista.Item(idx).ToUpper <> "NULL" AndAlso IsNumeric(Lista.Item(idx)) Then cmbMesAdelantoHora.SelectedIndex = Lista.Item(idx)

        idx = 114
        If Lista.Item(idx).ToUpper <> "NULL" AndAlso IsNumeric(Lista.Item(idx)) Then cmbMesAtrasoHora.SelectedIndex = Lista.Item(idx)

        idx = 115
        If Lista.Item(idx).ToUpper <> "NULL" AndAlso IsNumeric(Lista.Item(idx)) Then
            ' Hours above 12 are stored as 0. For example "14" gives 0 and "3" gives 3.
            If CInt(Lista.Item(idx)) <= 12 Then
                nudHoraCambioHora.Value = CInt(Lista.Item(idx))
            Else
                nudHoraCambioHora.Value = 0
            End If
        End If

        idx = 116
        If Lista.Item(idx).ToUpper <> "NULL" AndAlso IsNumeric(Lista.Item(idx)) Then
            ' Minutes above 59 are stored as 0, in the same way as the hour above.
            If CInt(Lista.Item(idx)) <= 59 Then
                nudMinutoCambioHora.Value = CInt(Lista.Item(idx))
            Else
                nudMinutoCambioHora.Value = 0
            End If
        End If

        idx = 117
        If Lista.Item(idx).ToUpper <> "NULL" Then
            ' Selects the first time zone item whose text contains the entry as a substring. If no
            ' item matches, the current selection stays as it is.
            For i As Short = 0 To Me.cmbZonaHoraria.Items.Count - 1
                If InStr(Me.cmbZonaHoraria.Items.Item(i).ToString, Lista.Item(idx)) > 0 Then
                    cmbZonaHoraria.SelectedIndex = i
                    Exit For
                End If
            Next
        End If

        idx = 118
        If Lista.Item(idx).ToUpper <> "NULL" Then
            ' The trimmed entry is converted without an IsNumeric check, so non-numeric text
            ' raises an error that goes to ErrorHandler.
            nudVariacionDistanciaAlarma.Value = CInt(Lista.Item(idx).Trim)
        End If

        'Centro de control 
        idx = ULTIMO_PARAMETRO
        ' The last entry is read from the position given by ULTIMO_PARAMETRO, not from a literal
        ' index.
        If Lista.Item(idx).ToUpper <> "NULL" Then txtClaveAccesoCentroControl.Text = Lista.Item(idx).Trim


        ' Leaves before the handler label so that a run with no errors does not show the message.
        Exit Sub

ErrorHandler:
        ' The message combines resource strings with the failing position idx. Yes resumes at the
        ' statement after the one that failed, so only that step is skipped. No falls through to
        ' End Sub, and every later field keeps the value it already had.
        If MsgBox(cadRecursos(153) & idx & vbNewLine & cadRecursos(154), vbYesNo, cadRecursos(155)) = vbYes Then
            Resume Next
        End If

    End Sub


End Class
