Option Strict Off
Option Explicit On


''' <summary>
''' Holds the single shared DAO engine that numpre opens databases through.
''' </summary>
Module UpgradeSupport

    'This module provides code support for Visual Basic 6 to
    'Visual Basic .NET upgrades.


    Friend DAODBEngine_definst As New DAO.DBEngine
End Module
