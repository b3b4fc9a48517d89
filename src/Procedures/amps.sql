-- The AMP$ procedures that GalnoRio calls: the configuration check, the claim type of each side,
-- and the claim XML for each pricing type. Reinstall runs this file batch by batch (GO lines).
DROP PROCEDURE IF EXISTS amps_check_config
GO
CREATE PROCEDURE amps_check_config
AS
SELECT 'Active AMP$ option' AS check_item,
       CASE WHEN EXISTS (SELECT 1 FROM amps_option WHERE active = 1) THEN 'OK' ELSE 'Missing' END AS result
UNION ALL
SELECT 'Note category', CASE WHEN ao.create_note = 0 THEN 'Not used' WHEN nc.active = 1 THEN 'OK' ELSE 'Missing or inactive' END
FROM amps_option ao LEFT JOIN note_category nc ON nc.note_category_id = ao.note_category_id WHERE ao.active = 1
UNION ALL
SELECT 'Note subject', CASE WHEN ao.create_note = 0 THEN 'Not used' WHEN ns.active = 1 AND ns.note_category_id = ao.note_category_id THEN 'OK' ELSE 'Missing, inactive or of another category' END
FROM amps_option ao LEFT JOIN note_subject ns ON ns.note_subject_id = ao.note_subject_id WHERE ao.active = 1
UNION ALL
SELECT 'Note status', CASE WHEN ao.create_note = 0 THEN 'Not used' WHEN nt.active = 1 THEN 'OK' ELSE 'Missing or inactive' END
FROM amps_option ao LEFT JOIN note_status nt ON nt.note_status_id = ao.note_status_id WHERE ao.active = 1
UNION ALL
SELECT 'Note priority', CASE WHEN ao.create_note = 0 THEN 'Not used' WHEN np.active = 1 THEN 'OK' ELSE 'Missing or inactive' END
FROM amps_option ao LEFT JOIN note_priority np ON np.note_priority_id = ao.note_priority_id WHERE ao.active = 1
UNION ALL
SELECT 'Note owner', CASE WHEN ao.create_note = 0 THEN 'Not used' WHEN no.active = 1 THEN 'OK' ELSE 'Missing or inactive' END
FROM amps_option ao LEFT JOIN note_owner no ON no.note_owner_id = ao.note_owner_id WHERE ao.active = 1
UNION ALL
SELECT 'Service category', CASE WHEN sc.active = 1 THEN 'OK' ELSE 'Missing or inactive' END
FROM amps_option ao LEFT JOIN cr2_service_category sc ON sc.cr2_service_category_id = ao.service_category_id WHERE ao.active = 1
UNION ALL
SELECT CONCAT('Edits: ', t.amps_edit_type_ud), CASE WHEN COUNT(e.amps_edit_id) > 0 THEN 'OK' ELSE 'No edits' END
FROM amps_edit_type t LEFT JOIN amps_edit e ON e.amps_edit_type_id = t.amps_edit_type_id
GROUP BY t.amps_edit_type_id, t.amps_edit_type_ud;
GO
DROP PROCEDURE IF EXISTS amps_inpt_type
GO
CREATE PROCEDURE amps_inpt_type @claim_id int, @contract_id int, @type varchar(5) OUTPUT, @percent varchar(30) OUTPUT
AS
SELECT @type = CASE WHEN c.bill_type LIKE '11%' THEN CASE p.provider_type WHEN 'LTCH' THEN 'ltch' WHEN 'PSY' THEN 'psy' WHEN 'RHB' THEN 'rhb' ELSE 'inpt' END
                    WHEN c.bill_type LIKE '21%' THEN 'snf' ELSE 'error' END,
       @percent = CAST(ct.payment_percent AS varchar(30))
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
LEFT JOIN contract ct ON ct.contract_id = @contract_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_outpt_type
GO
CREATE PROCEDURE amps_outpt_type @claim_id int, @contract_id int, @type varchar(5) OUTPUT, @percent varchar(30) OUTPUT
AS
SELECT @type = CASE WHEN c.bill_type LIKE '13%' THEN 'apc' WHEN c.bill_type LIKE '83%' THEN 'asc' WHEN c.bill_type LIKE '72%' THEN 'esrd'
                    WHEN c.bill_type LIKE '32%' OR c.bill_type LIKE '33%' THEN 'hha' ELSE 'error' END,
       @percent = CAST(ct.payment_percent AS varchar(30))
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
LEFT JOIN contract ct ON ct.contract_id = @contract_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_outpt_get
GO
CREATE PROCEDURE amps_outpt_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>apc</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_asc_get
GO
CREATE PROCEDURE amps_asc_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>asc</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_esrd_get
GO
CREATE PROCEDURE amps_esrd_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>esrd</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_hha_get
GO
CREATE PROCEDURE amps_hha_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>hha</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_inpt_get
GO
CREATE PROCEDURE amps_inpt_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>inpt</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_ltch_get
GO
CREATE PROCEDURE amps_ltch_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>ltch</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_psy_get
GO
CREATE PROCEDURE amps_psy_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>psy</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_rhb_get
GO
CREATE PROCEDURE amps_rhb_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>rhb</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
DROP PROCEDURE IF EXISTS amps_snf_get
GO
CREATE PROCEDURE amps_snf_get @claim_id int, @payment_percent varchar(30), @Output xml OUTPUT
AS
SELECT @Output = CONCAT('<claim><claim_id>', c.claim_id, '</claim_id><claim_ud>', c.claim_ud, '</claim_ud><type>snf</type>',
    '<payment_percent>', @payment_percent, '</payment_percent><provider_ud>', p.provider_ud, '</provider_ud><bill_type>', c.bill_type, '</bill_type>',
    '<from_service_date>', c.first_from_service_date, '</from_service_date><to_service_date>', c.last_to_service_date, '</to_service_date></claim>')
FROM claim c
JOIN provider p ON p.provider_id = c.provider_id
WHERE c.claim_id = @claim_id;
GO
