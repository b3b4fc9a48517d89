-- Stand-in for Microsoft SQL Server: the seed of its "pcm" database, the tables that the program
-- reads and writes, with a few rows in each. Run by the stand-in when it creates a new database.
-- Dates are declared "datetime text": the stand-in sends them as datetime, and SQLite compares
-- them as text (as ISO dates), also against the program's '29991231'.

CREATE TABLE sql_login (login_name varchar(128) PRIMARY KEY, password varchar(128), can_create_proc bit);
INSERT INTO sql_login VALUES ('amps_admin', 'admin', 1), ('amps_user', 'user', 0);

CREATE TABLE amps_edit_type (amps_edit_type_id INTEGER PRIMARY KEY, amps_edit_type_ud varchar(10));
INSERT INTO amps_edit_type VALUES (1, 'APC'), (2, 'ASC'), (3, 'DRG'), (4, 'PSY'), (5, 'RHB'), (6, 'LTCH'), (7, 'SNF'), (8, 'ESRD'), (9, 'HHA');

CREATE TABLE amps_edit_action (amps_edit_action_id INTEGER PRIMARY KEY, amps_edit_action_ud varchar(20));
INSERT INTO amps_edit_action VALUES (1, 'Pay'), (2, 'Deny'), (3, 'Pend');

CREATE TABLE eob (eob_id INTEGER PRIMARY KEY, eob_ud varchar(20), eob_nm varchar(100));
INSERT INTO eob VALUES (1, 'E01', 'Not covered'), (2, 'E02', 'Invalid code'), (3, 'E03', 'Pending review');

CREATE TABLE amps_edit (amps_edit_id INTEGER PRIMARY KEY, amps_edit_type_id int NOT NULL, code_ud varchar(20), descr varchar(200), disposition varchar(20), action_id int, eob_1_id int, eob_2_id int);
INSERT INTO amps_edit (amps_edit_type_id, code_ud, descr, disposition, action_id, eob_1_id, eob_2_id) VALUES
 (1, 'A01', 'APC line not payable', 'Deny', 2, 1, NULL), (1, 'A02', 'APC packaged service', 'Pay', 1, NULL, NULL),
 (2, 'S01', 'ASC procedure not on list', 'Deny', 2, 2, NULL),
 (3, 'D01', 'DRG ungroupable', 'Pend', 3, 3, 1), (3, 'D02', 'DRG age conflict', 'Deny', 2, 2, NULL),
 (4, 'P01', 'Psych stay too short', 'Pend', 3, NULL, NULL),
 (5, 'R01', 'Rehab CMG missing', 'Pend', 3, 3, NULL),
 (6, 'L01', 'LTCH short stay outlier', 'Pay', 1, NULL, NULL),
 (7, 'N01', 'SNF HIPPS code invalid', 'Deny', 2, 2, NULL),
 (8, 'E01', 'ESRD composite rate', 'Pay', 1, NULL, NULL),
 (9, 'H01', 'HHA episode overlap', 'Deny', 2, 1, 2);

CREATE TABLE note_category (note_category_id INTEGER PRIMARY KEY, note_category_ud varchar(20), active bit);
INSERT INTO note_category VALUES (1, 'Pricing', 1), (2, 'Audit', 1), (3, 'Retired', 0);

CREATE TABLE note_subject (note_subject_id INTEGER PRIMARY KEY, note_subject_ud varchar(20), note_category_id int, active bit);
INSERT INTO note_subject VALUES (1, 'AMPS Priced', 1, 1), (2, 'AMPS Error', 1, 1), (3, 'Audit Review', 2, 1), (4, 'Old Subject', 3, 1);

CREATE TABLE note_status (note_status_id INTEGER PRIMARY KEY, note_status_ud varchar(20), is_closed bit, active bit);
INSERT INTO note_status VALUES (1, 'Open', 0, 1), (2, 'Closed', 1, 1);

CREATE TABLE note_priority (note_priority_id INTEGER PRIMARY KEY, note_priority_ud varchar(20), active bit);
INSERT INTO note_priority VALUES (1, 'Low', 1), (2, 'High', 1);

CREATE TABLE note_owner (note_owner_id INTEGER PRIMARY KEY, note_owner_ud varchar(20), username varchar(50), active bit);
INSERT INTO note_owner VALUES (1, 'Pricing Team', 'pricing', 1), (2, 'Claims Team', 'claims', 1);

CREATE TABLE cr2_service_category (cr2_service_category_id INTEGER PRIMARY KEY, cr2_service_category_ud varchar(20), active bit);
INSERT INTO cr2_service_category VALUES (1, 'Medical', 1), (2, 'Facility', 1), (3, 'Legacy', 0);

CREATE TABLE amps_option (amps_option_id INTEGER PRIMARY KEY, username varchar(50), password varchar(50), pricing_info bit, create_udf bit, claim_udf bit, create_note bit,
 note_category_id int, note_subject_id int, note_status_id int, note_priority_id int, note_owner_id int, create_episode bit, service_category_id int,
 update_drg bit, drg_prefix varchar(10), hmo_claim bit, pass_thru bit, allow_termed bit, active bit);
INSERT INTO amps_option VALUES (1, 'ampsapi', 'secret', 1, 0, 1, 1, 1, 1, 1, 2, 1, 0, 2, 1, 'MS', 0, 1, 0, 1);

CREATE TABLE contract (contract_id INTEGER PRIMARY KEY, contract_ud varchar(20), use_allowed_amount bit, use_inpatient_pricing bit, use_outpatient_pricing bit, payment_percent decimal(5,2));
INSERT INTO contract VALUES (1, 'MEDICARE-IP', 1, 1, 0, 100), (2, 'MEDICARE-OP', 1, 0, 1, 95.5), (3, 'COMMERCIAL', 0, 0, 0, 80), (4, 'BOTH-120', 1, 1, 1, 120);

CREATE TABLE amps_log (amps_log_id INTEGER PRIMARY KEY, log_date datetime text, claim_ud varchar(20), message varchar(200));
INSERT INTO amps_log (log_date, claim_ud, message) VALUES ('2026-11-02 08:15:00', 'C1001', 'Priced as inpt'), ('2026-11-02 08:16:30', 'C2001', 'Priced as apc'), ('2026-11-03 09:00:00', 'C9001', 'Claim type not determined');

CREATE TABLE network (network_id INTEGER PRIMARY KEY, network_ud varchar(20));
INSERT INTO network VALUES (1, 'STATEWIDE');

CREATE TABLE provider (provider_id INTEGER PRIMARY KEY, provider_ud varchar(20), provider_type varchar(10));
INSERT INTO provider VALUES (1, 'GENERAL-HOSP', 'ACUTE'), (2, 'CITY-CLINIC', 'CLINIC'), (3, 'HILL-REHAB', 'RHB');

CREATE TABLE provider_id_map (provider_id_map_id INTEGER PRIMARY KEY, provider_id int);
INSERT INTO provider_id_map VALUES (1, 1), (3, 3);

CREATE TABLE provider_network (provider_network_id INTEGER PRIMARY KEY, provider_id int, network_id int);
INSERT INTO provider_network VALUES (1, 2, 1);

CREATE TABLE provider_contract_assign (provider_contract_assign_id INTEGER PRIMARY KEY, provider_id_map_id int, network_id int, contract_id int, eff_from datetime text, eff_thru datetime text);
INSERT INTO provider_contract_assign VALUES (1, 1, NULL, 1, '2025-01-01', NULL), (2, NULL, 1, 2, '2025-01-01', '2026-12-31'), (3, 3, NULL, 4, '2025-01-01', NULL);

CREATE TABLE claim (claim_id INTEGER PRIMARY KEY, claim_ud varchar(20), provider_id int, bill_type varchar(4), first_from_service_date datetime text, last_to_service_date datetime text);
INSERT INTO claim VALUES (1001, 'C1001', 1, '111', '2026-10-01', '2026-10-05'), (1002, 'C1002', 3, '111', '2026-10-10', '2026-10-24'),
 (2001, 'C2001', 2, '131', '2026-10-12', '2026-10-12'), (9001, 'C9001', 1, '999', '2026-10-20', '2026-10-20');
GO

-- The claims system's API test: the priced answer is computed from the claim XML it is handed.
CREATE PROCEDURE usp_adj_clr_api_test @xmlInput xml, @xmlOutput xml OUTPUT
AS
SELECT @xmlOutput = CONCAT('<response><claim_ud>',
    substr(@xmlInput, instr(@xmlInput, '<claim_ud>') + 10, instr(@xmlInput, '</claim_ud>') - instr(@xmlInput, '<claim_ud>') - 10),
    '</claim_ud><type>',
    substr(@xmlInput, instr(@xmlInput, '<type>') + 6, instr(@xmlInput, '</type>') - instr(@xmlInput, '<type>') - 6),
    '</type><status>priced</status><input_length>', length(@xmlInput), '</input_length></response>');
GO
