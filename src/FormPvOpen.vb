''' <summary>
''' Lets the user try a valve open position on the controller, kept at PV_OPEN_ADDR, and then keep
''' it or roll it back. Load remembers the stored value, pushes the main form's value through
''' TestPvopen and raises the flag with command 2, and Test repeats the push for the edited value.
''' Timer1 polls for valve errors. Closing restores avrPVopen and sends command 7, so the OK handler
''' must set that field before closing.
''' </summary>
Public Class FormPvOpen

    Dim avrPVopen As UInt32             'deklarujemy zmienna w ktorej bedziemy przechowywali pozycje PVopen odczytaną z AVR sprzed aktualizacji; 

    Private Sub FormPvOpen_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The main form and its polling stay off for the dialog's whole life and are turned back
        ' on in Closing.
        Form1.Enabled = False
        Form1.Timer1.Enabled = False

        AVR_SetAddress(PV_OPEN_ADDR)                                                'Ustawienie adresu na pozycja otwierania
        ' Two bytes are read, low then high: bytes 232 and 3 give 232 + 3 * 256 = 1000. The value
        ' is captured before TestPvopen overwrites the same address, so Cancel can restore it.
        avrPVopen = CType(AVR_ReadEeprom() + AVR_ReadEeprom() * 256, UInt32)        'Odczytanie pozycji otwierania z AVR i zapisanie w zmiennej

        OpenPosition.Value = Form1.PvOpen.Value                                     'Przepisanie wartości na form2
        TestPvopen(OpenPosition.Value)                                              'Aktulaizacja PvOpen do nowej wartości
        If Not IsDisposed Then AVR_SendCommand(2)    'Ustawienie flagi PvOpenActiv     


        ButtonOk.Enabled = True

    End Sub

    'Przed wyłączeniem okna chcemy przywrócić oryginalne wartości
    Private Sub FormPvOpen_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing
        ' This runs for Cancel, OK and error closes alike, and only comErr decides whether the
        ' value is rewritten.
        If comErr = 0 Then TestPvopen(avrPVopen)                     'Przywracanie pozycji PvOpen z przed aktualizacji (jeżeli nie bylo błędu)

        AVR_SendCommand(7)                             'Kasowanie Flagi PvOpenActiv w AVR
        Timer1.Enabled = False

        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

    'Funkcja aktualizująca wartość PvOpen, ekran Form1 nie jest aktualizowany w trakcie trwania funkcji !!!
    '- Zatrzymanie timer1 pracującego w tym oknie
    '- Ustawienie adresu w AVR (adres stalego terminala)
    '- Sprawdzenie czy nie było błędu komunikacji
    '- Wysłanie do AVR dwoch bajtow nowej wartości (LSB i MSB)
    '- Sprawdzenie czy nie było błędu komunikacji
    '- Włączenie timer1
    Private Sub TestPvopen(ByVal data As Integer)

        ' Every controller call is followed by a comErr check. The first failure closes the form
        ' and leaves polling off.
        Timer1.Enabled = False          'Wyłączenie odczytu błędów
        AVR_SetAddress(PV_OPEN_ADDR)    'Ustawienie adresu w AVR
        If comErr = 1 Then Close() : Exit Sub          'Wyjście w przypadku błędów

        ' The split mirrors the read in Load: 1000 gives 1000 And &HFF = 232, then (1000 And
        ' &HFF00) >> 8 = 3.
        AVR_WriteEeprom(CType(data And &HFF, Byte))         'Wysłanie do AVR (LSB)
        If comErr = 1 Then Close() : Exit Sub

        AVR_WriteEeprom(CType((data And &HFF00) >> 8, Byte))        'Wysłanie do AVR (MSB)
        If comErr = 1 Then Close() : Exit Sub

        AVR_ApplyNewSettings()
        If comErr = 1 Then Close() : Exit Sub

        Timer1.Enabled = True           'Włączenie timera odczytujące błędy


    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Dim tmpData As String                               'Tymczasowa zmienna
        Dim tmpDec As String

        ' The tick pauses itself while talking to the controller and restarts only after a pass
        ' with no communication error.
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

        ' Only codes 1 and 2 set error text; 0 clears it, and any other code leaves the last
        ' message shown.
        If tmpDec = 0 Then LabelPvErr.Text = ""

        ButtonOk.Enabled = True

        If tmpDec = 1 Then LabelPvErr.Text = "PV Error 1"
        If tmpDec = 2 Then LabelPvErr.Text = "PV Error 2"

        Timer1.Enabled = True           'Wznowienie uruchamiania timera        


    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Form1.PvOpen.Value = OpenPosition.Value
        ' Closing rewrites avrPVopen, so setting it here makes the close keep the confirmed
        ' position instead of the old one.
        avrPVopen = OpenPosition.Value     'Zmnienna nie może być nie aktualizowana gdyby nastapiło kolejne wywołanie menu PVopen
        Close()

    End Sub

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        TestPvopen(OpenPosition.Value)
    End Sub
End Class
