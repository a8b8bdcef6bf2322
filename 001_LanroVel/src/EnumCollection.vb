''' <summary>
''' Enumerations shared across the program for row-edit modes, flyout placement and trigger, report
''' output targets, notification channels and grid layouts.
''' </summary>
Public Enum Mode
    EditRow ' 0
    ChangeAttenstion ' 1
    Adjust ' 2
    DeleteRow ' 3
    NewRow ' 4
    show ' 5
End Enum
Public Enum FlyoutLocation
    LEFT ' 0
    TOP ' 1
    RIGHT ' 2
    BOTTOM ' 3
End Enum
Public Enum FlyOutMode
    ViaControll ' 0
    ViaMouse ' 1
End Enum
Public Enum Reporting
    PDF ' 0
    QUICKPRINT ' 1
    PRINTSHOW ' 2
    CSV ' 3
    IMAGE ' 4
    MAIL_RECEIPT_ALSO_MESSAGE ' 5
    MAIL_RECEIPT ' 6
    SMS ' 7
    WEBPAGE ' 8
End Enum
''' <summary>
''' With no explicit values, SMS is 0 and Email is 1, and this SMS is separate from Reporting.SMS.
''' </summary>
Public Enum NotifyMode
    SMS
    Email
End Enum
Public Enum GridDesign
    Simple
    Advanced
    SimpleWithHeader
End Enum
