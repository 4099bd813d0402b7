' Builds the ordered list of text values sent to the device from the current state of the form's
' controls. RellenarListaDeParametros empties the caller's list and appends one string per
' parameter, so a value is identified only by its position in Lista. Text boxes pass through
' PaddingString with a fixed width, and alarm recipient pickers pass through
' ObtenerDestinatariosAlarma. Check boxes become "1"/"0" digits, and numeric and combo values are
' scaled, concatenated or zero-padded. Combos left without a selection are set to their first item
' before being read, so building the list can change what the form shows.
Imports System.IO.Ports
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports Newtonsoft.Json.Linq


Partial Public Class frmPrincipal
    Inherits DevComponents.DotNetBar.OfficeForm


    ''' <summary>
    ''' The list is modified in place and never replaced. If any step throws, the Catch only shows a
    ''' message, so the caller keeps a list holding just the entries appended before the failing
    ''' step, with no exception raised to it.
    ''' </summary>
    Private Sub RellenarListaDeParametros(ByRef Lista As List(Of String))
        Try
            ' Longitud and valor are scratch values shared by the blocks below. Each block assigns
            ' valor afresh before appending to it, so no block inherits text from the previous
            ' one.
            Dim Longitud As Integer = 0
            Dim valor As String = ""

            'LIMPIAMOS LA LISTA DE PARAMETROS
            'Y AÑADIMOS LOS DATOS DE CADA UNO DE LOS PARAMETROS
            'EN EL ORDEN EN EL QUE HAYAN QUE SER ENVIADOS DESDE EL PROGRAMA AL DISPOSITIVO.
            Lista.Clear()
            ' The blank entry fills index 0, so recipient n's name lands at index 2n-1 and its
            ' number at 2n.
            Lista.Add(" ")


            ' Name and number alternate for each of the 12 recipients at width 14. Recipient 3,
            ' for example, gives its name at index 5 and its number at index 6.
            Lista.Add(PaddingString(txtNombreDestinatario1.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario1.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario2.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario2.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario3.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario3.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario4.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario4.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario5.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario5.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario6.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario6.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario7.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario7.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario8.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario8.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario9.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario9.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario10.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario10.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario11.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario11.Text, " ", 14))
            Lista.Add(PaddingString(txtNombreDestinatario12.Text, " ", 14))
            Lista.Add(PaddingString(txtNumeroDestinatario12.Text, " ", 14))

            ' The 12 descriptions come after all 24 name/number entries, at width 28, so recipient
            ' n's description sits at index 24+n. Recipient 3's description is at index 27.
            Lista.Add(PaddingString(txtDescripccionDestinatario1.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario2.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario3.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario4.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario5.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario6.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario7.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario8.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario9.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario10.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario11.Text, " ", 28))
            Lista.Add(PaddingString(txtDescripccionDestinatario12.Text, " ", 28))

            ' Ten alarm blocks follow, from this one through Externa4, and each appends exactly
            ' four entries: active message, inactive message, recipients, then a two-digit flag
            ' string. They occupy indexes 37 to 76, and adding or dropping an entry in any block
            ' shifts every later parameter.
            Lista.Add(PaddingString(txtMensajeRoturaCadenaActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeRoturaCadenaINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatariosRoturaCadena))
            ' The flag string puts CC1 first and CC2 second. With only CC1 checked the entry is
            ' "10"; with only CC2 checked it is "01".
            If chkRoturaCadenaCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkRoturaCadenaCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeBateriabajaActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeBateriabajaINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioBateriaBaja))
            If chkBateriaBajaCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkBateriaBajaCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeLuzApagadaActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeLuzApagadaINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioLuzApagada))
            If chkLuzApagadaCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkLuzApagadaCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeIntensidadCoronaActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeIntensidadCoronaINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioIntensidadCorona))
            If chkIntensidadCoronaCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkIntensidadCoronaCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeFalloDestelladorActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeFalloDestelladorINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioFalloDestellador))
            If chkFalloDestelladorCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkFalloDestelladorCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeDestelloErroneoActivo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeDestelloErroneoINActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioDestelloErroneo))
            If chkDestelloErroneoCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkDestelloErroneoCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeExterna1Activo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeExterna1INActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioExterna1))
            If chkExterna1CC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkExterna1CC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeExterna2Activo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeExterna2INActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioExterna2))
            If chkExterna2CC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkExterna2CC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeExterna3Activo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeExterna3INActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioExterna3))
            If chkExterna3CC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkExterna3CC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajeExterna4Activo.Text, " ", 28))
            Lista.Add(PaddingString(txtMensajeExterna4INActivo.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioExterna4))
            If chkExterna4CC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkExterna4CC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            ' The night-to-day and day-to-night blocks have a single message, so each appends
            ' three entries instead of four (indexes 77-79 and 80-82).
            Lista.Add(PaddingString(txtMensajepasoNocheDia.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioAlarmaNocheDia))
            If chkNocheDiaCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkNocheDiaCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)

            Lista.Add(PaddingString(txtMensajepasoDiaNoche.Text, " ", 28))
            Lista.Add(ObtenerDestinatariosAlarma(tkeDestinatarioAlarmaDiaNoche))
            If chkDiaNocheCC1.CheckState = CheckState.Checked Then
                valor = "1"
            Else
                valor = "0"
            End If
            If chkDiaNocheCC2.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            Lista.Add(valor)


            ' The access key and beacon identifier follow at indexes 83 and 84, padded to 14 like
            ' the recipient names.
            Lista.Add(PaddingString(txtClaveAcceso.Text, " ", 14))
            Lista.Add(PaddingString(txtIdentificadorBaliza.Text, " ", 14))

            ' The control's numeric Value is handed to PaddingString and converted implicitly to
            ' text before being padded to width 3.
            Lista.Add(PaddingString(nudNumeroEstacion.Value, " ", 3))

            Lista.Add(PaddingString(nudMaxMensajesDia.Value, " ", 2))

            'NO PASA NADA SI NO HAY NADA SELECCIONADO AUNQUE LO CONTROLO PARA QUE SL USUARIO SEPA QUE TIENE QUE SELECCIONAR SI O SI
            If cmbUnidadesGPS.SelectedIndex < 0 Then
                ' Forcing index 0 also changes the selection shown on the form, so the user sees
                ' which value was actually sent.
                cmbUnidadesGPS.SelectedIndex = 0
            End If
            ' The selected index is appended as its number converted to text. The third item, for
            ' example, gives "2".
            Lista.Add(cmbUnidadesGPS.SelectedIndex)

            'AQUI PASA ALGO DIFERENTE
            'Estan todos en el mismo byte.
            'ahora lo cojo y lo pongo en un signo para que se de a entender.
            If cmbFuncionalidadEx1.SelectedIndex < 0 Then
                cmbFuncionalidadEx1.SelectedIndex = 0
            End If
            If cmbFuncionalidadEx2.SelectedIndex < 0 Then
                cmbFuncionalidadEx2.SelectedIndex = 0
            End If
            If cmbFuncionalidadEx3.SelectedIndex < 0 Then
                cmbFuncionalidadEx3.SelectedIndex = 0
            End If
            If cmbFuncionalidadEx4.SelectedIndex < 0 Then
                cmbFuncionalidadEx4.SelectedIndex = 0
            End If
            ' The four external-input functions are packed into one value: Ex4's index is the
            ' leftmost digit and Ex1's the rightmost. Indexes Ex1=1, Ex2=0, Ex3=1, Ex4=0 build
            ' "0101", which is padded to "00000101" and parsed as binary to 5, sent as "5".
            valor = CStr(cmbFuncionalidadEx1.SelectedIndex)
            valor = CStr(cmbFuncionalidadEx2.SelectedIndex) & valor
            valor = CStr(cmbFuncionalidadEx3.SelectedIndex) & valor
            valor = CStr(cmbFuncionalidadEx4.SelectedIndex) & valor
            valor = valor.PadLeft(8, "0")
            ' Base-2 parsing accepts only the digits 0 and 1. An index of 2 or more makes the
            ' string invalid, Convert.ToInt32 throws, and control jumps to the Catch, leaving the
            ' list cut off here.
            Dim iTemp As Integer = Convert.ToInt32(valor, 2)
            Lista.Add(CStr(iTemp))

            Lista.Add(PaddingString(nudRadioBorneo.Value, " ", 3))

            If Not IsNumeric(nudTiempoE1.Value) Then
                nudTiempoE1.Value = 0
            End If
            ' Times are multiplied by 10 and stored as an Integer, so one decimal place becomes a
            ' whole number. A value of 2.5 gives 25, sent as "025". Results above 999 keep all
            ' their digits, because PadLeft never shortens a string.
            Longitud = nudTiempoE1.Value * 10
            Lista.Add(CStr(Longitud).PadLeft(3, "0"))

            If Not IsNumeric(nudTiempoE2.Value) Then
                nudTiempoE2.Value = 0
            End If
            Longitud = nudTiempoE2.Value * 10
            Lista.Add(CStr(Longitud).PadLeft(3, "0"))

            If Not IsNumeric(nudTiempoE3.Value) Then
                nudTiempoE3.Value = 0
            End If
            Longitud = nudTiempoE3.Value * 10
            Lista.Add(CStr(Longitud).PadLeft(3, "0"))

            If Not IsNumeric(nudTiempoE4.Value) Then
                nudTiempoE4.Value = 0
            End If
            Longitud = nudTiempoE4.Value * 10
            Lista.Add(CStr(Longitud).PadLeft(3, "0"))

            If cmbTipoE1.SelectedIndex < 0 Then
                cmbTipoE1.SelectedIndex = 0
            End If
            If cmbTipoE2.SelectedIndex < 0 Then
                cmbTipoE2.SelectedIndex = 0
            End If
            If cmbTipoE3.SelectedIndex < 0 Then
                cmbTipoE3.SelectedIndex = 0
            End If
            If cmbTipoE4.SelectedIndex < 0 Then
                cmbTipoE4.SelectedIndex = 0
            End If
            ' Unlike the packed functions above, the four type indexes are concatenated in
            ' E1-to-E4 order as plain decimal digits. Indexes 2, 0, 1, 3 give "2013"; an index of
            ' 10 or more would add a fifth character.
            valor = CStr(cmbTipoE1.SelectedIndex)
            valor = valor & CStr(cmbTipoE2.SelectedIndex)
            valor = valor & CStr(cmbTipoE3.SelectedIndex)
            valor = valor & CStr(cmbTipoE4.SelectedIndex)
            Lista.Add(valor)

            'EGMS, DCS, GSM850, PCS, GSM, DCS, GSM850, PCS 

            If chkEGSM_Mode.CheckState = CheckState.Checked Then
                ' Eight check boxes build an eight-character bit string, one character each, in
                ' the order the code tests them. Only DCS and all-bands checked, for example,
                ' gives "01000001". The string is sent as text, not converted to a number.
                valor = "1"
            Else
                valor = "0"
            End If
            If chkDCS_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkGSM850_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkPCS_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkEGSM_DCS_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkGSM850_PCS_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkEGSM_PCS_Mode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If
            If chkAllBandsMode.CheckState = CheckState.Checked Then
                valor = valor & "1"
            Else
                valor = valor & "0"
            End If

            'Ordenamos los bytes para igualar a la tabla de parametros para el momento de enviar y recibir
            Lista.Add(valor)

            ' PIN and PUK are left-padded with zeros to 4 and 8 characters, so "12" becomes
            ' "0012". Longer input is sent unshortened.
            Lista.Add(txtPIN.Text.PadLeft(4, "0"))
            Lista.Add(txtPuk.Text.PadLeft(8, "0"))

            ' The GSM on/off times and the chain-break resend time are not multiplied by 10,
            ' unlike the E and S times, and are only zero-padded to 3 digits.
            Lista.Add(CStr(nudTiempoONGsm.Value).PadLeft(3, "0"))
            Lista.Add(CStr(nudTiempoOFFGsm.Value).PadLeft(3, "0"))

            Lista.Add(CStr(nudTiempoReenvioAlarmaRoturacadena.Value).PadLeft(3, "0"))

            ' The GPS flag is a single "1" or "0" entry.
            If chkGPS.CheckState = CheckState.Checked Then
                Lista.Add("1")
            Else
                Lista.Add("0")
            End If

            'no importa que no haya nada selccionado. las dos aplicaciones lo controlan.
            'pero el usuario deberia saber que tiene que seleccionar uno
            If cmbTipoS1.SelectedIndex < 0 Then
                cmbTipoS1.SelectedIndex = 0
            End If
            ' The S1 type is sent as its combo index in text form, after the same first-item
            ' default as the other combos.
            Lista.Add(CStr(cmbTipoS1.SelectedIndex))

            If Not IsNumeric(nudTiempoS1.Value) Then
                nudTiempoS1.Value = 0
            End If
            ' Same tenths scaling as the E times, but padded to 5 digits: 123.4 becomes 1234 and
            ' is sent as "01234".
            Longitud = nudTiempoS1.Value * 10
            Lista.Add(CStr(Longitud).PadLeft(5, "0"))

            ' APN, user and password use width 14; the server address uses width 28.
            Lista.Add(PaddingString(txtAPN.Text, " ", 14))
            Lista.Add(PaddingString(txtUsuarioGPRS.Text, " ", 14))
            Lista.Add(PaddingString(txtPasswordGPRS.Text, " ", 14))
            Lista.Add(PaddingString(txtIPServerGPRS.Text, " ", 28))

            ' The port is sent as its number zero-padded to five digits, so 80 becomes "00080".
            Lista.Add(CStr(nudPuertoGRPS.Value).PadLeft(5, "0"))

            'Añadimos las notas en 4 opciones
            valor = PaddingString(txtNotas.Text, " ", 46)
            ' The padded notes are split into four consecutive 14-character slices starting at
            ' positions 1, 15, 29 and 43. The last slice holds whatever characters remain from
            ' position 43 onward, and is empty if the text is shorter than that.
            Lista.Add(Mid(valor, 1, 14))
            Lista.Add(Mid(valor, 15, 14))
            Lista.Add(Mid(valor, 29, 14))
            Lista.Add(Mid(valor, 43, 14))


            'NO PASA NADA SI NO HAY NADA SELECCIONADO AUNQUE LO CONTROLO PARA QUE SL USUARIO SEPA QUE TIENE QUE SELECCIONAR SI O SI
            If cmbMesAdelantoHora.SelectedIndex < 0 Then
                cmbMesAdelantoHora.SelectedIndex = 0
            End If
            ' Both daylight-saving month combos are appended as raw indexes; the Integer is
            ' converted to text when added to the list.
            Lista.Add(cmbMesAdelantoHora.SelectedIndex)

            'NO PASA NADA SI NO HAY NADA SELECCIONADO AUNQUE LO CONTROLO PARA QUE SL USUARIO SEPA QUE TIENE QUE SELECCIONAR SI O SI
            If cmbMesAtrasoHora.SelectedIndex < 0 Then
                cmbMesAtrasoHora.SelectedIndex = 0
            End If
            Lista.Add(cmbMesAtrasoHora.SelectedIndex)

            ' Hour and minute are converted to text with no padding, so 7 is sent as "7", not
            ' "07".
            Lista.Add(CStr(nudHoraCambioHora.Value))
            Lista.Add(CStr(nudMinutoCambioHora.Value))

            'NO ESTOY SEGURO DE SI ESTO ES LA ZONA HORARIA, de momento a falta de saber de ninguna
            'el valor que no puede quedar vacio es la primera tabla. ya utilizare la segunda tabla de los parametros.
            If cmbZonaHoraria.SelectedIndex >= 0 Then
                ' Only characters 5 through 10 of the selected item's text are sent; an item
                ' shorter than 10 characters yields fewer.
                valor = Mid(cmbZonaHoraria.SelectedItem, 5, 6)
                Lista.Add(valor)
            Else
                ' With no time zone selected, the literal text "NULL" takes this position, keeping
                ' every later index in place.
                Lista.Add("NULL")
            End If


            ' The distance variation is sent unpadded, unlike most numeric fields above.
            Lista.Add(CStr(nudVariacionDistanciaAlarma.Value))

            ' The control-centre access key is the last entry and uses width 14, like the device
            ' access key.
            Lista.Add(PaddingString(txtClaveAccesoCentroControl.Text, " ", 14))

        Catch ex As Exception
            ' Every failure in the method ends here. A resource string followed by the exception
            ' text is shown, and nothing else is undone.
            MsgBox(cadRecursos(152) & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

End Class
