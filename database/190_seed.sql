-- 190_seed.sql: the data the program needs to start, in its plainest working form: one center, one office,
-- the superuser (user TechId 1; login "admin", password "admin", stored as the SHA-1 of the UTF-16LE text as
-- LoginForm sends them), the groups, rules and messages the code uses by number, and the reference lists.
-- No licence: istCenterConfig stays empty, so no module is enabled until a licence code is entered.

-- The center (istCenter.center_TechId 1) and its office (office_TechId 1, the OfficeID of bradeno.cfg).
INSERT INTO istCenter (center_TechId, center_SysActive, center_MiteNia_UniId, center_Name, center_ShortName, center_PostCode, center_City, center_Address, center_Country, center_BillPostCode, center_BillCity, center_BillAddress, center_Telephone, center_Fax, center_Email, center_Web, center_TaxNumber, center_EUTaxNumber, center_Licence, center_Date, center_InvoiceCopy, center_InvoiceDeadLine, center_GeneralProfit, center_ModifyFee, center_CancelFee, center_StornoFee, center_StornoNone, center_StornoInc, center_StornoAdd, center_StornoDateFrom, center_Proforma, center_CurrencyEnabled, center_ReceiptRequired, center_DetailedInvoice, center_ShowPaymentInvoice, center_ShowMite, center_StornoFullFillToday, center_defaultcurrency_UniId, center_bookkeeper_UniId, center_QUALARAFilePath, center_NUraIP, center_NALogin, center_NAPassword, center_MiteNiaSQLLogin, center_MiteNiaSQLPassword, center_FinancialClose, center_CompanyLogo, center_Lock, center_VersionMajor, center_VersionMinor, center_VersionBuild, center_PdfFilesPath, center_BookKeepingMarkDelivered, center_UsePartnerBookingCode, center_trag_UniId, center_InvoiceAdvance, center_InvoicePaymentrequest, center_InvoiceOppress, center_InvoiceNumberYearly, center_CashReceiptNumberYearly, center_FinancialCloseDate, center_InvoiceMargin, center_ClientCodeIsNumber, center_DefaultSupplierCurrency_UniId, center_ReservationDeadline, center_ReservationConditional, center_ReservationMaxLength, center_InvoiceCheckFulFilment, center_GenerateInvoice, center_GenerateDays, center_Ticket, center_Voucher, center_InvoiceWithoutInsurance, center_DetailedAdvanceInvoice, center_InvoiceRequired, center_UniqueOrder, center_UniqueOrderForm, center_UniqueVoucher, center_UniqueConfirmation, center_UniqueRequest, center_CashReceiptandInvoice, center_InvoiceandCashReceipt, center_ManualCashRegister, center_CheckonInvoice, center_PackageWithGeneralProfit, center_NonPackageWithGeneralProfit, center_PackageDiscount, center_PaySupplierAfterConfirmed, center_CurrencyRateImport, center_ReservationStornoInvoiceAdvance, center_ReservationStornoInvoice, center_GenerateAdvanceInvoice, center_ModulesCode, center_EventLogMonth, center_tokeninvtype_UniId, center_StornoAddReq, center_DutyNumber, center_Collateral, center_ProxyHost, center_ProxyPort, center_ProxyLogin, center_ProxyPassword, center_FlightTicketImport, center_UpdateDir, center_TokenCode, center_IndividualCatalogCode, center_ReservationRetro, center_InvoiceClientTransfer, center_StornoInvoiceOnResMod, center_PaymentDeadlineText, center_InsuranceInvoiceCopy, center_MediaOnReports, center_FlightTicketInvoicing, center_StornoDays, center_PaqReqUseContractPrice, center_StornoMustPrint, center_TopMargin, center_BottomMargin, center_LeftMargin, center_RightMargin, center_VoucherDouble, center_InvoiceInHeader, center_inv_PriceIsZero, center_XAirplusTextOnInvoice, center_VATDetailVisible, center_TransDayDiff, center_FTinvoiceNumber, center_FTinvoicePassanger, center_FTinvoiceRealizeService, center_FTinvoicePretence, center_FTinvoiceAsk, center_FTRegFeeToPrice, center_FTRegFeeToTAX, center_FTRegFeeSeparate, center_ftpricerealserv_TechId, center_fttaxrealserv_TechId, center_ftregfeerealserv_TechId, center_fthandlingfeerealserv_TechId, center_ServiceCommentOnContract, center_CheckSupplierNumber, center_Accompic_Url, center_PaypromptTextOnReservation, center_GenerateInvoiceWithBrokerage, center_tokenstat_UniId_OnInvoice, center_tokenstat_UniId_OnReceipt, center_FTInvoiceRoute, center_FTInvoiceComment, center_ftdiscountrealserv_TechId, center_FTDiscountToPrice, center_FTDiscountSeparate, center_UseCorrectionInvoice, center_Default_realserv_TechId, center_DefaultFT_office_TechId, center_ReservationMustInsured, center_fprealserv_TechId, center_DefaultBSPPretence_UniId, center_SMTPHost, center_SMTPPort, center_SMTPUser, center_SMTPPassword, center_AtlasDaily, center_AtlasMonthly, center_AtlasEmail, center_AtlasSubject, center_InsuranceSending, center_AtlasFrom, center_user_TechId_Colombus, center_office_TechId_Colombus, center_ColombusFolder, center_Colombus, center_InsuranceInvoicePassengerName, center_FPinvoiceRealizeService, center_FPinvoiceNumber, center_FPinvoicePassanger, center_FPinvoiceAirline, center_FPinvoiceRoute, center_FPinvoiceAsk, center_DefaultBSPWithPositionNumberPretence_UniId, center_InvoiceMustPrint, center_FTInvoiceAirline, center_CustomerInteriorBegin, center_CustomerExteriorBegin, center_AdvanceInteriorBegin, center_AdvanceExteriorBegin, center_PaymentrequestInteriorBegin, center_PaymentrequestExteriorBegin, center_OppressInteriorBegin, center_OppressExteriorBegin, center_IsResdetDateOnVoucher, center_RouteToComment, center_NorrivikFrom, center_NorrivikEmail, center_NorrivikSubject, center_Logo, center_DetailedPaymentrequest)
VALUES (1, 1, 0, 'Minta Utazási Iroda Kft.', 'Minta Utazás', '1051', 'Budapest', 'Minta utca 1.', 'Magyarország', '1051', 'Budapest', 'Minta utca 1.', '', '', '', '', '', '', '', GETDATE(), 2, 8, 0, 0, 0, 0, 0, 0, 0, NULL, 0, 1, 0, 0, 0, 0, 0, 1, 0, '', '', NULL, NULL, NULL, NULL, 0, NULL, 0, 0, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, NULL, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 12, 0, 0, '', '', '', 0, '', '', 0, '', 0, '', 0, 0, 0, '', 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', 0, '', '', 0, 0, '', '', 0, '', 0, 0, '', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, '', '', '', NULL, 0)
GO

INSERT INTO istOffice (office_TechId, office_SysActive, office_Name, office_center_TechId, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, office_AtlasCode, office_NorrivikCode, office_Amadeus, office_Galileo, office_Worldspan)
VALUES (1, 1, 'Központi iroda', 1, '1051', 'Budapest', 'Minta utca 1.', '', '', '', '', '', '', 1, 0, 0, '', 0, 0, 0, '', 0, '', '', '', '', '', '', '', 0, 0, '', '', 0, 0, 0)
GO

-- The superuser: TechId 1 gets every right (Globals.LoadPermissions / GetAccess).
INSERT INTO istUser (user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly)
VALUES (1, 1, 1, 0, NULL, NULL, 0x7C87541FD3F3EF5016E12D411900C87A6046A8E8, 0x7C87541FD3F3EF5016E12D411900C87A6046A8E8, 'Rendszergazda', 'admin', 1, 'ADM', 'Rendszergazda', NULL, '', '', '', '', '', '', '', '', NULL, NULL, 0, 'hu', 0, '', NULL, 1, 0)
GO

SET IDENTITY_INSERT dbo.istLocale ON
INSERT INTO istLocale (locale_UniId, locale_Name, locale_Desc) VALUES (1, 'hu', 'Magyar')
INSERT INTO istLocale (locale_UniId, locale_Name, locale_Desc) VALUES (2, 'en', 'English')
SET IDENTITY_INSERT dbo.istLocale OFF
GO

-- Group 1 is the administrators (UserIsInGroup(..., 1)); group 1 and 2 members may log in while inactive.
SET IDENTITY_INSERT dbo.istGroup ON
INSERT INTO istGroup (group_UniId, group_Name) VALUES (1, 'Rendszergazdák')
INSERT INTO istGroup (group_UniId, group_Name) VALUES (2, 'Vezetők')
INSERT INTO istGroup (group_UniId, group_Name) VALUES (3, 'Ügyintézők')
SET IDENTITY_INSERT dbo.istGroup OFF
GO

INSERT INTO istUserGroup (usergroup_user_TechId, usergroup_group_UniId) VALUES (1, 1)
GO

SET IDENTITY_INSERT dbo.istRuleCategory ON
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (1, 1, 'Rendszer')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (2, 1, 'Foglalás')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (3, 1, 'Pénzügy')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (4, 1, 'Törzsadatok')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (5, 1, 'Biztosítás')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (6, 1, 'Szervezés')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (7, 1, 'Munkaidő')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (8, 1, 'Kimutatások')
INSERT INTO istRuleCategory (rulecat_UniId, rulecat_SysActive, rulecat_Name) VALUES (9, 1, 'Készlet')
SET IDENTITY_INSERT dbo.istRuleCategory OFF
GO

-- Rules: the ids are the menu commands' UserData, the GetAccess numbers of the code and Enums.Accesses/Objects.
SET IDENTITY_INSERT dbo.istRule ON
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (5, 3, 'Vevői számlák')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (6, 3, 'Szállítói számlák')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (7, 3, 'Pénztárbizonylatok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (9, 3, 'Hitelkártya bizonylatok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (10, 3, 'Utalványos bizonylatok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (16, 2, 'Foglalások')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (17, 2, 'Foglalás saját')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (19, 2, 'Foglalás lekérés, B2B foglalások')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (21, 5, 'Biztosítás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (22, 2, 'Foglalás készítése')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (26, 6, 'Szervezés')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (30, 8, 'Kimutatások')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (37, 1, 'Központok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (38, 1, 'Irodák')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (39, 1, 'Felhasználók')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (40, 1, 'Jogosultság csoportok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (42, 3, 'Pénzügyi beállítások')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (43, 4, 'Utastörzsben kötelező mezők')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (45, 4, 'Utazási, útlemondási feltételek')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (46, 4, 'Foglaláslemondási feltételek')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (47, 4, 'Pozíciószám beállítás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (48, 4, 'Pénzügyi törzsadatok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (49, 6, 'Katalógusok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (50, 4, 'Jutaléksáv-megnevezések')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (51, 4, 'Kedvezménytípusok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (52, 5, 'Biztosítási törzsadatok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (53, 9, 'Készletelemek')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (54, 9, 'Készlet, készletmozgás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (56, 4, 'Média')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (57, 4, 'Partnertípusok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (58, 4, 'Utasprofilok')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (65, 3, 'Pénztárbizonylat törlése')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (68, 3, 'Automatikus számlagenerálás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (72, 6, 'Szerződések módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (76, 2, 'Kedvezmény megadása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (78, 3, 'Pénztárak')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (79, 3, 'Könyvelési beállítások')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (80, 1, 'Irodaváltás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (85, 3, 'Repülőjegy felvitele')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (86, 3, 'Repülőjegy módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (89, 3, 'Utazási utalvány')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (93, 2, 'Jutalék módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (96, 2, 'Beszerzési ár módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (98, 3, 'Repülőjegy törlése')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (99, 1, 'Listaképernyők beállításai')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (107, 7, 'Beosztás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (108, 7, 'Jelenlét')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (109, 3, 'Automatikus előlegszámla generálás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (110, 3, 'Számlaelemek')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (111, 3, 'Jogcímek')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (112, 4, 'Partnerek módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (113, 1, 'Több ablak egyszerre')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (115, 3, 'BSP feldolgozás')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (120, 8, 'Kimutatás minden irodára')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (121, 7, 'Beosztás tábla módosítása, felvitele')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (122, 7, 'Jelenlét tábla módosítása, felvitele')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (123, 7, 'Más felhasználók beosztásának, jelenlétének módosítása')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (124, 7, 'Nyomtatás a kiírások menüpontból')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (125, 3, 'Fizetés átutalással')
INSERT INTO istRule (rule_UniId, rule_rulecat_UniId, rule_Name) VALUES (129, 2, 'B2C foglalások')
SET IDENTITY_INSERT dbo.istRule OFF
GO

-- The administrators hold every rule.
INSERT INTO istGroupRule (grouprule_group_UniId, grouprule_rule_UniId)
SELECT 1, rule_UniId FROM istRule
GO

-- Messages the code shows by number (Globals.GetMessage); mess_Form is the class that loads them.
SET IDENTITY_INSERT dbo.istMessage ON
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (66, 'daldelorUser', 'A név nem lehet üres!', 'The name cannot be empty!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (67, 'daldelorUser', 'Új felhasználónál a bejelentkezési név kötelező!', 'A new user needs a login name!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (68, 'daldelorUser', 'Új felhasználónál a jelszó kötelező!', 'A new user needs a password!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (69, 'daldelorUser', 'A két jelszó nem egyezik!', 'The two passwords differ!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (70, 'daldelorOffice', 'Az iroda neve nem lehet üres!', 'The office name cannot be empty!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (71, 'daldelorOffice', 'Válasszon központot!', 'Choose a center!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (72, 'daldelorCenter', 'A központ neve nem lehet üres!', 'The center name cannot be empty!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (75, 'daldelorCenter', 'A két jelszó nem egyezik!', 'The two passwords differ!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (80, 'daldelorMain', 'Ez a művelet csak akkor végezhető el, ha nincs nyitott ablak. Zárja be az összes ablakot!', 'This needs all windows closed. Close every window first!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (81, 'daldelorMain', 'Nyitott ablakok', 'Open windows', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (94, 'daldelorUser', 'A jelenlegi és az új iroda nem lehet ugyanaz!', 'The current and the new office cannot be the same!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (95, 'daldelorUser', 'A kezdő dátum nem lehet későbbi a záró dátumnál!', 'The start date cannot be later than the end date!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (96, 'daldelorUser', 'Az irodaváltás kezdő dátuma nem lehet üres!', 'The start date of the office change cannot be empty!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (98, 'daldelorOffice', 'Biztosan törli az irodát?', 'Delete the office?', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (99, 'daldelorOffice', 'Az irodának %N aktív felhasználója van, ezért nem törölhető!', 'The office has %N active users, so it cannot be deleted!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (101, 'daldelorUser', 'Biztosan törli a felhasználót?', 'Delete the user?', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (102, 'daldelorUser', 'Ez a kód már egy másik aktív felhasználóé!', 'Another active user has this code!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (103, 'daldelorUser', 'Ez a név már egy másik aktív felhasználóé!', 'Another active user has this name!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (104, 'daldelorUser', 'Ez a bejelentkezési név már egy másik aktív felhasználóé!', 'Another active user has this login name!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (105, 'daldelorPermissions', 'A csoport neve nem lehet üres!', 'The group name cannot be empty!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (109, 'daldelorPermissions', 'Biztosan törli a jogosultság csoportot?', 'Delete the permission group?', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (175, 'daldelorListForm', 'Válasszon ki legalább egy szűrési feltételt!', 'Choose at least one filter!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (177, 'daldelorUser', 'Legalább egy csoportot ki kell választani!', 'Choose at least one group!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (202, 'daldelorSetFinance', 'A két összevont pénztárbizonylat-számla mód közül csak az egyik választható!', 'Only one of the two combined receipt and invoice modes can be chosen!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (276, 'daldelorListForm', 'A kezdő dátum nem lehet későbbi a záró dátumnál!', 'The start date cannot be later than the end date!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (339, 'LoginForm', 'Hibás felhasználónév vagy jelszó, vagy nincs joga belépni ebbe az irodába: {1}', 'Wrong login or password, or no right to log in to this office: {1}', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (340, 'LoginForm', 'Bejelentkezés', 'Login', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (348, 'daldelorTimeTable', 'Erre a hétre ennél a dolgozónál már van bejegyzés!', 'This employee already has an entry for this week!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (358, 'LoginForm', 'A felhasználó nem aktív!', 'The user is not active!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (361, 'MiteniaCommForm', 'Kapcsolódás a MiteNia szerverhez...', 'Connecting to the MiteNia server...', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (362, 'MiteniaCommForm', 'Kijelentkezés a MiteNia szerverről...', 'Logging out of the MiteNia server...', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (366, 'daldelorListForm', 'A fájl elkészült.', 'The file is saved.', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (367, 'daldelorListForm', 'Hiba a fájl mentésekor!', 'Error while saving the file!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (368, 'daldelorListForm', 'Nincs a feltételeknek megfelelő adat!', 'No data matches the filters!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (370, 'daldelorOffice', 'Ez az utazási iroda már egy másik irodához tartozik!', 'This travel agency already belongs to another office!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (376, 'daldelorMain', 'Hiba a menüpontok betöltésekor!', 'Error while loading the menu items!', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (460, 'daldelorSetFinance', 'Ez a szöveg kerül a díjbekérőre a fizetési határidő mellé.', 'This text goes beside the payment deadline on the payment request.', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (1000, 'daldelorMain', 'Biztosan folytatja?', 'Do you want to continue?', '')
INSERT INTO istMessage (mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER) VALUES (1001, 'daldelorMain', 'Kérdés', 'Question', '')
SET IDENTITY_INSERT dbo.istMessage OFF
GO

-- Event types of istEventLog (Globals.WriteToLog): 1-3 the DataForm saves, 42 exit, 43 logout, 102 password change.
SET IDENTITY_INSERT dbo.istEventType ON
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (1, 'Felvitel')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (2, 'Módosítás')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (3, 'Törlés')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (42, 'Kilépés')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (43, 'Kijelentkezés')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (61, 'Vevői belföldi számlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (62, 'Vevői külföldi számlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (63, 'Belföldi előlegszámlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (64, 'Külföldi előlegszámlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (65, 'Szállítói belföldi számlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (66, 'Szállítói külföldi számlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (67, 'Bevételi pénztárbizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (68, 'Kiadási pénztárbizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (69, 'Vevői belföldi számlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (70, 'Vevői külföldi számlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (71, 'Belföldi előlegszámlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (72, 'Külföldi előlegszámlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (73, 'Szállítói belföldi számlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (74, 'Szállítói külföldi számlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (75, 'Bevételi pénztárbizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (76, 'Kiadási pénztárbizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (77, 'Banki bizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (78, 'Hitelkártyás bizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (79, 'Banki bizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (80, 'Hitelkártyás bizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (81, 'Hitelkártyás CRS bizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (82, 'Hitelkártyás fapados bizonylatok feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (83, 'Hitelkártyás CRS bizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (84, 'Hitelkártyás fapados bizonylatok lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (86, 'Repülőjegy')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (102, 'Jelszómódosítás')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (107, 'Pénztárbizonylat')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (108, 'Számla')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (109, 'Utalvány beváltása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (110, 'Biztosítási számlák feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (111, 'Biztosítási számlák lezárása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (113, 'BSP feldolgozás')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (114, 'Pénzügyi elszámolás belföldi feladása')
INSERT INTO istEventType (eventtype_UniId, eventtype_Name) VALUES (115, 'Pénzügyi elszámolás külföldi feladása')
SET IDENTITY_INSERT dbo.istEventType OFF
GO

-- Reference lists.
SET IDENTITY_INSERT dbo.istCurrency ON
INSERT INTO istCurrency (curr_UniId, curr_TechId, curr_SysActive, curr_Name, curr_LongName, curr_Cent) VALUES (1, 1, 1, 'HUF', 'Magyar forint', 'fillér')
INSERT INTO istCurrency (curr_UniId, curr_TechId, curr_SysActive, curr_Name, curr_LongName, curr_Cent) VALUES (2, 2, 1, 'EUR', 'Euró', 'cent')
INSERT INTO istCurrency (curr_UniId, curr_TechId, curr_SysActive, curr_Name, curr_LongName, curr_Cent) VALUES (3, 3, 1, 'USD', 'Amerikai dollár', 'cent')
SET IDENTITY_INSERT dbo.istCurrency OFF
GO

SET IDENTITY_INSERT dbo.istPaymentMode ON
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (1, 1, 'Készpénz', 'Készpénz', 'Cash', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (2, 1, 'Átutalás', 'Átutalás', 'Bank transfer', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (3, 1, 'Postautalvány', 'Postautalvány', 'Money order', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (4, 1, 'Hitelkártya', 'Hitelkártya', 'Credit card', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (5, 1, 'QUALARA hitelkártya', 'QUALARA hitelkártya', 'QUALARA credit card', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (6, 1, 'Csekk', 'Csekk', 'Check', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (7, 1, 'Barter', 'Barter', 'Barter', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (8, 1, 'Pénzügyi rendezést igényel', 'Pénzügyi rendezést igényel', 'Needs financial arrangement', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (9, 1, 'Hitelkártya kedvezmény', 'Hitelkártya kedvezmény', 'Credit card discount', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (10, 1, 'Kézi pénztár', 'Kézi pénztár', 'Manual register', '', '')
INSERT INTO istPaymentMode (paymode_UniId, paymode_SysActive, paymode_Name, paymode_NameHun, paymode_NameEng, paymode_NameGer, paymode_NameFr) VALUES (12, 1, 'XAirplus', 'XAirplus', 'XAirplus', '', '')
SET IDENTITY_INSERT dbo.istPaymentMode OFF
GO

SET IDENTITY_INSERT dbo.istVAT ON
INSERT INTO istVAT (vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply) VALUES (1, 1, 1, '27%', 1.27)
INSERT INTO istVAT (vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply) VALUES (2, 2, 1, '18%', 1.18)
INSERT INTO istVAT (vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply) VALUES (3, 3, 1, '5%', 1.05)
INSERT INTO istVAT (vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply) VALUES (4, 4, 1, '0%', 1.0)
INSERT INTO istVAT (vat_UniId, vat_TechId, vat_SysActive, vat_Name, vat_Multiply) VALUES (5, 5, 1, 'Tárgyi adómentes', 1.0)
SET IDENTITY_INSERT dbo.istVAT OFF
GO

-- One cash register of the office, in HUF: its in side (1) and its out side (2), as the main window pairs them.
SET IDENTITY_INSERT dbo.istCashRegister ON
INSERT INTO istCashRegister (cashreg_UniId, cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin, cashreg_ReadOnly, cashreg_BookKeeping, cashreg_bankacc_UniId) VALUES (1, 1, 1, 1, 0, 1, 1, 1, 'Házipénztár', 1, 0, 'B', '', 1, 0, 0, 0)
INSERT INTO istCashRegister (cashreg_UniId, cashreg_SysActive, cashreg_center_TechId, cashreg_office_TechId, cashreg_user_TechId, cashreg_curr_UniId, cashreg_cashregtype_UniId, cashreg_paymode_UniId, cashreg_Name, cashreg_InOut, cashreg_in_UniId, cashreg_Prefix, cashreg_RegisterBook, cashreg_NumberBegin, cashreg_ReadOnly, cashreg_BookKeeping, cashreg_bankacc_UniId) VALUES (2, 1, 1, 1, 0, 1, 1, 1, 'Házipénztár (kiadás)', 0, 1, 'K', '', 1, 0, 0, 0)
SET IDENTITY_INSERT dbo.istCashRegister OFF
GO

SET IDENTITY_INSERT dbo.istInvoiceType ON
INSERT INTO istInvoiceType (invtype_UniId, invtype_SysActive, invtype_Name) VALUES (1, 1, 'Számla')
INSERT INTO istInvoiceType (invtype_UniId, invtype_SysActive, invtype_Name) VALUES (2, 1, 'Előlegszámla')
INSERT INTO istInvoiceType (invtype_UniId, invtype_SysActive, invtype_Name) VALUES (3, 1, 'Díjbekérő')
INSERT INTO istInvoiceType (invtype_UniId, invtype_SysActive, invtype_Name) VALUES (4, 1, 'Terhelési értesítő')
SET IDENTITY_INSERT dbo.istInvoiceType OFF
GO

SET IDENTITY_INSERT dbo.istBookKeeper ON
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (1, 1, 'Likvid')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (2, 1, 'Nagy Machinator')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (3, 1, 'Profit IÜR')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (4, 1, 'Magic Amor Win')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (5, 1, 'Precíz')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (6, 1, 'Kontír 2000')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (7, 1, 'Likvid (Malév)')
INSERT INTO istBookKeeper (bookkeep_UniId, bookkeep_SysActive, bookkeep_Name) VALUES (9, 1, 'DradeBex Excel')
SET IDENTITY_INSERT dbo.istBookKeeper OFF
GO

SET IDENTITY_INSERT dbo.istTokenStatus ON
INSERT INTO istTokenStatus (tokenstat_UniId, tokenstat_Name) VALUES (1, 'Rögzített')
INSERT INTO istTokenStatus (tokenstat_UniId, tokenstat_Name) VALUES (2, 'Nyomtatott')
INSERT INTO istTokenStatus (tokenstat_UniId, tokenstat_Name) VALUES (3, 'Kiadott')
INSERT INTO istTokenStatus (tokenstat_UniId, tokenstat_Name) VALUES (4, 'Érvénytelen')
INSERT INTO istTokenStatus (tokenstat_UniId, tokenstat_Name) VALUES (5, 'Beváltott')
SET IDENTITY_INSERT dbo.istTokenStatus OFF
GO

SET IDENTITY_INSERT dbo.istQUALARA ON
INSERT INTO istQUALARA (qualara_UniId, qualara_Name) VALUES (1, 'Galileo')
INSERT INTO istQUALARA (qualara_UniId, qualara_Name) VALUES (2, 'Amadeus')
INSERT INTO istQUALARA (qualara_UniId, qualara_Name) VALUES (3, 'Worldspan')
INSERT INTO istQUALARA (qualara_UniId, qualara_Name) VALUES (4, 'Kézi')
SET IDENTITY_INSERT dbo.istQUALARA OFF
GO

SET IDENTITY_INSERT dbo.istWorkStatus ON
INSERT INTO istWorkStatus (workstatus_UniId, workstatus_SysActive, workstatus_Name) VALUES (1, 1, 'Munkanap')
INSERT INTO istWorkStatus (workstatus_UniId, workstatus_SysActive, workstatus_Name) VALUES (2, 1, 'Pihenőnap')
INSERT INTO istWorkStatus (workstatus_UniId, workstatus_SysActive, workstatus_Name) VALUES (3, 1, 'Szabadság')
INSERT INTO istWorkStatus (workstatus_UniId, workstatus_SysActive, workstatus_Name) VALUES (4, 1, 'Betegszabadság')
INSERT INTO istWorkStatus (workstatus_UniId, workstatus_SysActive, workstatus_Name) VALUES (5, 1, 'Kiküldetés')
SET IDENTITY_INSERT dbo.istWorkStatus OFF
GO

-- Template texts by Enums.TemplateTextId (1-10).
SET IDENTITY_INSERT dbo.istTemplateText ON
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (1, 'Utalvány', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (2, 'Szerződés', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (3, 'Jegy', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (4, 'Megrendelő', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (5, 'Visszaigazolás', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (6, 'Utalvány (angol)', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (7, 'Utalvány (német)', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (8, 'Szerződés (angol)', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (9, 'Megrendelő, visszaigazolás (angol)', '', 0)
INSERT INTO istTemplateText (templtext_UniId, templtext_Name, templtext_Value, templtext_Length) VALUES (10, 'Megrendelő (német)', '', 0)
SET IDENTITY_INSERT dbo.istTemplateText OFF
GO

-- Reports (daldelorReport): categories, and one report whose layout is Reports\Jogcimek.rpt.
SET IDENTITY_INSERT dbo.istReportCategory ON
INSERT INTO istReportCategory (repcat_UniId, repcat_Name) VALUES (1, 'Foglalások')
INSERT INTO istReportCategory (repcat_UniId, repcat_Name) VALUES (2, 'Pénzügy')
INSERT INTO istReportCategory (repcat_UniId, repcat_Name) VALUES (3, 'Biztosítás')
INSERT INTO istReportCategory (repcat_UniId, repcat_Name) VALUES (4, 'Rendszer')
SET IDENTITY_INSERT dbo.istReportCategory OFF
GO

SET IDENTITY_INSERT dbo.istReport ON
INSERT INTO istReport (rep_UniId, rep_repcat_UniId, rep_rule_UniId, rep_Name, rep_Desc, rep_ReportFileName, rep_ReportDSName) VALUES (1, 2, 111, 'Jogcímek', 'A jogcímek listája típusukkal és főkönyvi számaikkal.', 'Jogcimek.rpt', 'PrintViewDS')
SET IDENTITY_INSERT dbo.istReport OFF
GO

SET IDENTITY_INSERT dbo.istReportTable ON
INSERT INTO istReportTable (reptab_UniId, reptab_rep_UniId, reptab_TableName, reptab_Query) VALUES (1, 1, 'isvPretence', 'SELECT * FROM isvPretence WHERE pretence_SysActive=1 ORDER BY pretence_Name')
SET IDENTITY_INSERT dbo.istReportTable OFF
GO

-- List screens (daldelorListForm): 1 invoices, 2 supplier invoices, 3 event log (the FormTypes list ids), 4 reservations, 5 vouchers.
SET IDENTITY_INSERT dbo.istListForm ON
INSERT INTO istListForm (listform_UniId, listform_Name, listform_Table, listform_Query, listform_DefaultQuery, listform_DefaultCaption, listform_rule_UniId, listform_AssemblyName, listform_FormName) VALUES (1, 'Számlák', 'istInvoice', 'SELECT %FIELDS% FROM istInvoice [WHERE inv_office_UniId=%OFFICE_TECHID%] ORDER BY inv_MakeOutDate DESC', '', '', 5, 'Finance.dll', 'Finance.daldelorInvoice')
INSERT INTO istListForm (listform_UniId, listform_Name, listform_Table, listform_Query, listform_DefaultQuery, listform_DefaultCaption, listform_rule_UniId, listform_AssemblyName, listform_FormName) VALUES (2, 'Szállítói számlák', 'istSupplier', 'SELECT %FIELDS% FROM istSupplier [WHERE supp_office_UniId=%OFFICE_TECHID%] ORDER BY supp_MakeOutDate DESC', '', '', 6, 'Finance.dll', 'Finance.daldelorSupplier')
INSERT INTO istListForm (listform_UniId, listform_Name, listform_Table, listform_Query, listform_DefaultQuery, listform_DefaultCaption, listform_rule_UniId, listform_AssemblyName, listform_FormName) VALUES (3, 'Eseménynapló', 'isvEventLog', 'SELECT %FIELDS% FROM isvEventLog [WHERE eventlog_office_TechId=%OFFICE_TECHID%] ORDER BY eventlog_Date DESC', 'SELECT TOP 100 %FIELDS% FROM isvEventLog ORDER BY eventlog_Date DESC', 'Az utolsó 100 esemény', 0, '', '')
INSERT INTO istListForm (listform_UniId, listform_Name, listform_Table, listform_Query, listform_DefaultQuery, listform_DefaultCaption, listform_rule_UniId, listform_AssemblyName, listform_FormName) VALUES (4, 'Foglalások', 'istReservation', 'SELECT %FIELDS% FROM istReservation WHERE res_SysActive=1 [AND res_office_TechId=%OFFICE_TECHID%] ORDER BY res_BookingDate DESC', '', '', 16, 'Reservation.dll', 'Reservation.daldelorReservation')
INSERT INTO istListForm (listform_UniId, listform_Name, listform_Table, listform_Query, listform_DefaultQuery, listform_DefaultCaption, listform_rule_UniId, listform_AssemblyName, listform_FormName) VALUES (5, 'Utazási utalványok', 'istTokenDetail', 'SELECT %FIELDS% FROM istTokenDetail [WHERE tokendet_office_TechId=%OFFICE_TECHID%] ORDER BY tokendet_Number', '', '', 89, '', '')
SET IDENTITY_INSERT dbo.istListForm OFF
GO

INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Azonosító', 'inv_UniId', '', 1, 0, 0, 1, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Számlaszám', 'inv_Number', '', 1, 1, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Kiállítás', 'inv_MakeOutDate', 'yyyy.MM.dd', 2, 2, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Teljesítés', 'inv_FulFilmentDate', 'yyyy.MM.dd', 2, 3, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Határidő', 'inv_DeadlineDate', 'yyyy.MM.dd', 2, 4, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Vevő', 'inv_Name', '', 1, 5, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Összeg', 'inv_Price', 'N2', 3, 6, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (1, 'Összeg (HUF)', 'inv_PriceHUF', 'N0', 3, 7, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Azonosító', 'supp_UniId', '', 1, 0, 0, 1, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Számlaszám', 'supp_Number', '', 1, 1, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Eredeti szám', 'supp_OriginalNumber', '', 1, 2, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Kiállítás', 'supp_MakeOutDate', 'yyyy.MM.dd', 2, 3, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Teljesítés', 'supp_FulFilmentDate', 'yyyy.MM.dd', 2, 4, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Szállító', 'supp_Name', '', 1, 5, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Összeg', 'supp_Price', 'N2', 3, 6, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (2, 'Összeg (HUF)', 'supp_PriceHUF', 'N0', 3, 7, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Azonosító', 'eventlog_UniId', '', 1, 0, 0, 1, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Időpont', 'eventlog_Date', 'yyyy.MM.dd HH:mm:ss', 1, 1, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Esemény', 'eventtype_Name', '', 1, 2, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Iroda', 'office_Name', '', 1, 3, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Felhasználó', 'user_Name', '', 1, 4, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Képernyő', 'eventlog_Form', '', 1, 5, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Adat 1', 'eventlog_Param1', '', 1, 6, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Adat 2', 'eventlog_Param2', '', 1, 7, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Adat 3', 'eventlog_Param3', '', 1, 8, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (3, 'Adat 4', 'eventlog_Param4', '', 1, 9, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Azonosító', 'res_UniId', '', 1, 0, 0, 1, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Foglalásszám', 'res_Number', '', 1, 1, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Foglalás dátuma', 'res_BookingDate', 'yyyy.MM.dd', 2, 2, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Ügyfél', 'res_ClientName', '', 1, 3, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Indulás', 'res_DateFrom', 'yyyy.MM.dd', 2, 4, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Érkezés', 'res_DateTo', 'yyyy.MM.dd', 2, 5, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Felnőtt', 'res_Adult', '', 3, 6, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Gyermek', 'res_Child', '', 3, 7, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Ár', 'res_Price', 'N2', 3, 8, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (4, 'Csoportos', 'res_Several', '', 2, 9, 1, 0, 1)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Azonosító', 'tokendet_UniId', '', 1, 0, 0, 1, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Utalványszám', 'tokendet_Number', '', 1, 1, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Kód', 'tokendet_Code', '', 1, 2, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Érték', 'tokendet_Price', 'N2', 3, 3, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Érvényesség', 'tokendet_Validity', 'yyyy.MM.dd', 2, 4, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Beváltás', 'tokendet_PayDate', 'yyyy.MM.dd', 2, 5, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Foglalásszám', 'tokendet_ReservationNumber', '', 1, 6, 1, 0, 0)
INSERT INTO istListFormColumn (listformcolumn_listform_UniId, listformcolumn_Name, listformcolumn_MappingName, listformcolumn_Format, listformcolumn_Alignment, listformcolumn_Order, listformcolumn_Visible, listformcolumn_KeyField, listformcolumn_Boolean) VALUES (5, 'Megjegyzés', 'tokendet_Comment', '', 1, 7, 1, 0, 0)
GO

INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (1, 'Számlaszám', 'inv_Number', 1, 1, 1, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (1, 'Vevő', 'inv_Name', 1, 1, 2, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (1, 'Kiállítás', 'inv_MakeOutDate', 4, 1, 3, 0, 0, 0, 1, 4, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (2, 'Számlaszám', 'supp_Number', 1, 1, 1, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (2, 'Szállító', 'supp_Name', 1, 1, 2, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (2, 'Kiállítás', 'supp_MakeOutDate', 4, 1, 3, 0, 0, 0, 1, 4, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (3, 'Időpont', 'eventlog_Date', 4, 1, 1, 0, 0, 0, 1, 4, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (3, 'Esemény', 'eventlog_eventtype_UniId', 2, 2, 2, 0, 0, 0, 0, 0, 0, 0, 'SELECT eventtype_UniId, eventtype_Name FROM istEventType ORDER BY eventtype_Name', 'eventtype_Name', 'eventtype_UniId')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (3, 'Felhasználó', 'eventlog_user_TechId', 2, 2, 3, 0, 0, 0, 0, 0, 0, 0, 'SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name', 'user_Name', 'user_TechId')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (3, 'Képernyő', 'eventlog_Form', 1, 1, 4, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (4, 'Foglalásszám', 'res_Number', 1, 1, 1, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (4, 'Ügyfél', 'res_ClientName', 1, 1, 2, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (4, 'Foglalás dátuma', 'res_BookingDate', 4, 1, 3, 0, 0, 0, 1, 4, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (4, 'Indulás', 'res_DateFrom', 4, 1, 4, 0, 0, 0, 1, 4, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (4, 'Ügyintéző', 'res_user_TechId', 2, 2, 5, 0, 0, 0, 0, 0, 0, 0, 'SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name', 'user_Name', 'user_TechId')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (5, 'Utalványszám', 'tokendet_Number', 1, 1, 1, 0, 1, 0, 0, 0, 0, 0, '', '', '')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (5, 'Státusz', 'tokendet_tokenstat_UniId', 2, 2, 2, 0, 0, 0, 0, 0, 0, 0, 'SELECT tokenstat_UniId, tokenstat_Name FROM istTokenStatus ORDER BY tokenstat_UniId', 'tokenstat_Name', 'tokenstat_UniId')
INSERT INTO istListFormFilter (listformfilter_listform_UniId, listformfilter_Name, listformfilter_DatabaseField, listformfilter_ControlType, listformfilter_Type, listformfilter_Order, listformfilter_Required, listformfilter_Relation, listformfilter_DropDown, listformfilter_IsInterval, listformfilter_DateFormat, listformfilter_MinValue, listformfilter_MaxValue, listformfilter_QueryForCombobox, listformfilter_DisplayMember, listformfilter_ValueMember) VALUES (5, 'Érvényesség', 'tokendet_Validity', 4, 1, 3, 0, 0, 0, 1, 4, 0, 0, '', '', '')
GO
