' Declares three result enumerations: one with a kind entry, twelve numbered entries and cancel,
' one for print, PDF or cancel, and one that adds update-only.
Option Explicit On

Public Enum ENUM_PKBN_RESALT
    RESALT_KBN
    RESALT_SYURUI1
    RESALT_SYURUI2
    RESALT_SYURUI3
    RESALT_SYURUI4
    RESALT_SYURUI5
    RESALT_SYURUI6
    RESALT_SYURUI7
    RESALT_SYURUI8
    RESALT_SYURUI9
    RESALT_SYURUI10
    RESALT_SYURUI11
    RESALT_SYURUI12
    ''' <summary>
    ''' Numbering starts at zero, so RESALT_Cancel is 13 here.
    ''' </summary>
    RESALT_Cancel
End Enum

Public Enum ENUM_PRINT_RESALT
    RESALT_Print    '印刷＆DBUPDATE
    RESALT_PDF      'PDF作成＆DBUPDATE
    RESALT_Cancel
End Enum

Public Enum ENUM_UPDATE_RESALT
    RESALT_UpdateOnly       'DBUPDATEのみ
    RESALT_UpdatePrint      '印刷＆DBUPDATE
    RESALT_UpdatePDF        'PDF作成＆DBUPDATE
    RESALT_UpdateCancel     'キャンセル
End Enum
