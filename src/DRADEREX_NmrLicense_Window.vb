''' <summary>
''' Shows a license text and lets the user either go on to DRADEREX_NmrMain or leave. The Load
''' handler fills DRADEREX_NmrLicenseTextBox before the form is first drawn. Accept opens
''' DRADEREX_NmrMain and closes this form, while Reject shows a notice and then closes both forms.
''' DRADEREX_NmrMain is reached through its Visual Basic default form instance, so both buttons act
''' on the one instance that name refers to.
''' </summary>
Public Class DRADEREX_NmrLicense_Window
    ''' <summary>
    ''' DRADEREX_NmrMain is shown before this window closes, so another form is already open when the
    ''' license form goes away.
    ''' </summary>
    Public Sub DRADEREX_NmrWINLicense_Accept_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_NmrWINLicense_Accept.Click
        ' Using the form's type name gives its default instance, which is created on first access
        ' if none exists yet.
        DRADEREX_NmrMain.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The message box is modal, so nothing closes until the user dismisses it. DRADEREX_NmrMain is
    ''' closed first, then this window.
    ''' </summary>
    Public Sub DRADEREX_NmrWINLicense_Reject_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles DRADEREX_NmrWINLicense_Reject.Click
        ' vbCr puts each of the three parts of the notice on its own line of the message box.
        MsgBox("You must accept this license agreement to use this Numerology computer program!" & vbCr &
               "You can email Blake at: support@stellarinsight.example" & vbCr &
               "Thank you. Have a good day!")
        ' Referring to DRADEREX_NmrMain here creates its default instance if it was never shown,
        ' so the Close call has a form to act on.
        DRADEREX_NmrMain.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs when the form loads, before it is first shown, so the text is in place when the user
    ''' first sees the window.
    ''' </summary>
    Private Sub DRADEREX_NmrLicense_Window_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Lines are joined with vbCr alone rather than vbCrLf, and the pieces made only of spaces
        ' act as spacer lines between paragraphs.
        DRADEREX_NmrLicenseTextBox.Text = "    This Numerology program, and program/associated idea/s, is/are copyright material and intellectual property of Jordan Blake and Stellar Insight Studio!" & vbCr &
                  "                              All intellectual and material property rights belong, solely, to Jordan Blake and Stellar Insight Studio! " & vbCr &
                  "                                                                                                     " & vbCr &
                  "           Blake and Stellar Insight Studio are also working to make this program accessible to all computers, tablets and phones, etc." & vbCr &
                  "                                                                                                                                                                                                 " & vbCr &
                  "                   JORDAN BLAKE's and STELLAR INSIGHT STUDIO's PROPERTY RIGHTS;    " & vbCr &
                  "                                                                                                                               " & vbCr &
                  "    This software is protected by United States Intellectual Property laws and international " & vbCr &
                  "intellectual property laws and treaty provisions. Therefore you may NOT DISTRIBUTE the Software " & vbCr &
                  "without the specific written permission of Jordan Blake and Stellar Insight Studio!" & vbCr &
                  " If you purchase or download the software in China, India, Indonesia or Vietnam you may " & vbCr &
                  "NOT copy the Software or prnted materials accompanying the software for any purpose!" & vbCr &
                  "                                                                                               " & vbCr &
                  "         By Continuing: You AGREE TO NOT REVERSE ENGINEER this software in any manner, shape or form, nor for any reason!" & vbCr &
                  "                                                                                                                                                 "
    End Sub

End Class
