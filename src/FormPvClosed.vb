''' <summary>
''' Lets the user try a valve closed position on the controller and then keep it or roll it back.
''' Load saves the stored two-byte value and pushes the main form's value through TestPvClose, and
''' Test does the same for the edited value, while Timer1 polls the controller for errors. Closing
''' writes avrPVclose back and clears the flag, and the main form stays disabled until then.
''' </summary>
Public Class FormPvClosed

    Dim avrPVclose As UInt32             'deklarujemy zmienna w ktorej bedziemy przechowywali pozycje PVclose odczytaną z AVR sprzed aktualizacji; 


    Private Sub FormPvClosed_Load(sender As Object, e As EventArgs) Handles Me.Load

        Form1.Enabled = False
        Form1.Timer1.Enabled = False

        AVR_SetAddress(PV_CLOSED_ADDR)
        ' The low byte is read first and the high byte second, since VB evaluates left to right:
        ' bytes 44 and 1 give 44 + 1 * 256 = 300. This must run before TestPvClose overwrites the
        ' same address.
        avrPVclose = CType(AVR_ReadEeprom() + AVR_ReadEeprom() * 256, UInt32)

        ClosePosition.Value = Form1.PvClose.Value       'Ustawienie wartości w polu ClosePosition
        TestPvClose(ClosePosition.Value)                'Aktulaizacja PvClose do nowej wartości

        If Not IsDisposed Then AVR_SendCommand(1)    'Ustawienie Flagi PVCloseActiv w AVR        


        ButtonOk.Enabled = True 'Odblokowanie przycisku OK

    End Sub

    'Anulowanie zmian
    Private Sub FormPvClosed_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing
        ' After a communication error no restore is tried, but the clear command below is still
        ' sent.
        If comErr = 0 Then TestPvClose(avrPVclose)                     'Przywracanie pozycji PVclose z przed aktualizacji (jeżeli nie bylo błędu)

        AVR_SendCommand(7)                             'Kasowanie Flagi PVCloseActiv w AVR
        Timer1.Enabled = False

        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub


    'Funkcja aktualizująca wartość PvClose, ekran Form1 nie jest aktualizowany w trakcie trwania funkcji !!!
    '- Zatrzymanie timer1 pracującego w tym oknie
    '- Ustawienie adresu w AVR (adres stalego terminala)
    '- Sprawdzenie czy nie było błędu komunikacji
    '- Wysłanie do AVR dwoch bajtow nowej wartości (LSB i MSB)
    '- Sprawdzenie czy nie było błędu komunikacji
    '- Włączenie timer1
    Private Sub TestPvClose(ByVal data As Integer)

        ' Polling pauses so tick reads cannot interleave with the write. It resumes only if every
        ' step succeeds; otherwise the form closes with the timer off.
        Timer1.Enabled = False          'Wyłączenie odczytu błędów
        AVR_SetAddress(PV_CLOSED_ADDR)  'Ustawienie adresu w AVR
        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów

        ' The low byte goes first to match the read in Load: 300 gives 44, then (300 And &HFF00)
        ' >> 8 = 1. The 0 to 1000 range of ClosePosition fits in two bytes.
        AVR_WriteEeprom(CType(data And &HFF, Byte))         'Wysłanie do AVR (LSB)
        If comErr = 1 Then Close() : Exit Sub

        AVR_WriteEeprom(CType((data And &HFF00) >> 8, Byte))        'Wysłanie do AVR (MSB)
        If comErr = 1 Then Close() : Exit Sub

        AVR_ApplyNewSettings()
        If comErr = 1 Then Close() : Exit Sub

        Timer1.Enabled = True           'Włączenie timera odczytujące błędy


    End Sub

    'Aktualizacja botonow do czasu wyslania aktywacji zmian do pisania
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim tmpData As String                               'Tymczasowa zmienna
        Dim tmpDec As String

        ' Stopping its own timer keeps a slow controller exchange from overlapping the next tick.
        ' Any comErr leaves the timer stopped and closes the form.
        Timer1.Enabled = False          'Wstrzymanie uruchamiania timera
        AVR_SetAddress(0)               'Ustawianie adresu błędu komunikacji
        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów

        tmpData = Avr_ReadData()
        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów


        AVR_SetAddress(14)              'Wejście na terminala 1 substancji sterowanej przez AVR
        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów

        tmpData = Avr_ReadData()        'Odczytanie wartości terminalu

        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów

        tmpDec = ConvertStrToDec(tmpData)

        ' 0 clears the label, 1 and 2 show an error text, and other values leave the label
        ' unchanged.
        If tmpDec = 0 Then LabelPvErr.Text = ""

        ButtonOk.Enabled = True         'Odblokowanie 

        If tmpDec = 1 Then LabelPvErr.Text = "PV Error 1"
        If tmpDec = 2 Then LabelPvErr.Text = "PV Error 2"


        Timer1.Enabled = True           'Wznowienie uruchamiania timera        


    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.PvClose.Value = ClosePosition.Value
        ' Otherwise Closing would write the pre-dialog value back and undo the confirmed one.
        avrPVclose = ClosePosition.Value        'Zmnienna nie może być nie aktualizowana gdyby nastapiło kolejne wywołanie menu PVclosed
        Close()

    End Sub

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        TestPvClose(ClosePosition.Value)

    End Sub
End Class
