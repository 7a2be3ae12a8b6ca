Imports System.Runtime.InteropServices

<Guid("69BC4DCA-8C18-49EF-84E7-D6676DCB2A43"), ComVisible(True)> _
Public Enum SAFMsgBoxStyle
    ''' <summary>
    ''' These three members are 0, which is what a group gets when it is left out; And cannot test
    ''' for them.
    ''' </summary>
    vbApplicationModal = &H0 'Application modal. The user must respond to the message box before continuing work in the current application.
    vbDefaultButton1 = &H0 'First button is default.
    vbOKOnly = &H0 'Display OK button only.
    vbOKCancel = &H1 'Display OK and Cancel buttons.
    vbAbortRetryIgnore = &H2 'Display Abort, Retry, and Ignore buttons.
    vbYesNoCancel = &H3 'Display Yes, No, and Cancel buttons.
    vbYesNo = &H4 'Display Yes and No buttons.
    vbRetryCancel = &H5 'Display Retry and Cancel buttons.
    vbCritical = &H10 'Display Stop Sign icon.
    vbQuestion = &H20 'Display Question icon.
    ''' <summary>
    ''' &amp;H30 equals vbCritical Or vbQuestion, so the icons are codes inside &amp;H70, not
    ''' independent bits.
    ''' </summary>
    vbExclamation = &H30 'Display Exclamation icon.
    vbInformation = &H40 'Display Information icon.
    vbDefaultButton2 = &H100 'Second button is the default.
    vbDefaultButton3 = &H200 'Third button is the default.
    vbDefaultButton4 = &H300 'Fourth button is the default.
    vbSystemModal = &H1000 'System modal. All applications are suspended until the user responds to the message box.
    vbMsgBoxHelpButton = &H4000 'Adds Help button to the message box. (Not available with system modal message boxes.)
    vbMsgBoxSetForeground = &H10000 'Specifies the message box window as the foreground window.
    vbMsgBoxRight = &H80000 'Right-align text.
    vbMsgBoxRtlReading = &H100000 'Specifies text should appear as right-to-left reading on Hebrew and Arabic systems.
End Enum
