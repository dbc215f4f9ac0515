-- seed.sql: the smallest set of rows the program needs to start, log in and open its forms.
-- Load after schema.sql into DIP_Servey. Login: admin@dip.local / 1234.

SET NAMES utf8mb4;

-- version must equal the login form's version label, or the program starts its updater.
-- BillNo("<col>") returns the column + 1, so the next ids issued are 1001 (four digits or more).
INSERT INTO billrec (version, Stock_Id, Direct_Id, SubDirect_Id, Member)
VALUES ('1.60', 1000, 1000, 1000, 1000);

-- one division and one group under it (their ids are the last ones billrec issued)
INSERT INTO _Direct (Direct_Id, Direct_Name, Direct_Note)
VALUES ('1000', 'กองเทคโนโลยีสารสนเทศ', 'ตัวอย่าง');

INSERT INTO _SubDirect (Direct_Id, SubDirect_Id, SubDirect_Name, SubDirect_Note)
VALUES ('1000', '1000', 'กลุ่มระบบคอมพิวเตอร์', 'ตัวอย่าง');

-- one active administrator with every right
INSERT INTO userpassword (SubDirect_Id, email, password, username, active, status,
                          u_1, u_2, u_3, u_4, u_5, u_6, u_7, u_8, u_9, u_10, u_11)
VALUES ('1000', 'admin@dip.local', '1234', 'Admin', 1, 'admin',
        1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);

-- lookup lists (values the code itself uses where it names them: MainMenu.Import.vb's import)
INSERT INTO _Stockkind (StockKind) VALUES
  ('Computer'), ('Printer'), ('Scanner'), ('Monitor'), ('Peripheral'), ('Other');

INSERT INTO _methodName (methodName) VALUES
  ('งบประมาณ'), ('บริจาค'), ('เช่า');

INSERT INTO _status (status) VALUES
  ('ใช้งานได้ (ปกติ)'), ('ชำรุด'), ('ส่งซ่อม'), ('จำหน่าย');

INSERT INTO _Computer_Kind (Computer_Kind) VALUES
  ('Pc'), ('Server'), ('NoteBook'), ('Tablet'), ('MacBook'), ('Mcintosh'), ('Other');

INSERT INTO _DataFrom (DataFrom, Note, Id) VALUES
  ('เอกสาร', NULL, '1'), ('บริจาค', NULL, '2'), ('โอน', NULL, '3');

INSERT INTO province (PROVINCE_CODE, PROVINCE_NAME) VALUES
  ('10', 'กรุงเทพมหานคร'), ('11', 'สมุทรปราการ'), ('12', 'นนทบุรี'),
  ('13', 'ปทุมธานี'), ('50', 'เชียงใหม่');

-- order module: one order (auto_no 1) and its trader; its files point at Stock_Filename/1.pdf
INSERT INTO tb10_nsw_lite_Vsurveillance_group (order_surveillance_group) VALUES
  ('กลุ่ม 1'), ('กลุ่ม 2');

INSERT INTO tb10_nsw_lite_prename_trader (prename_trader) VALUES
  ('บริษัท'), ('ห้างหุ้นส่วนจำกัด'), ('นาย'), ('นาง');

INSERT INTO tb10_nsw_lite_trader (trader_id, trader_date, trader_operater_name, trader_name,
    trader_address, trader_provinceID, trader_phone, trader_phone_to, trader_fax, trader_fax_to,
    agent_name, agent_position, agent_email, agent_mobile, agent_officephone,
    agent_officephone_to, agent_fax, agent_offficefax_to, date_of_data)
VALUES ('T0001', '2024-01-15 00:00:00', 'สมชาย ใจดี', 'บริษัท ตัวอย่าง จำกัด',
    '1 ถนนพระรามที่ 6 แขวงทุ่งพญาไท เขตราชเทวี', '10', '021234567', '11', '021234568', '12',
    'สมหญิง รักงาน', 'ผู้จัดการ', 'agent@trader.example', '0812345678', '021234567',
    '13', '021234568', '14', '2024-03-01 10:00:00');

INSERT INTO tb10_nsw_lite_order (order_refer, trader_id, trader_name, order_invoice,
    order_invoice_date, order_hs_code, order_detial, order_tis, order_tisname, allower_name,
    order_inputdatetine, order_user, order_surveillance_group, order_status_isclose,
    order_book_no, order_book_date, order_detail_no)
VALUES ('REF-0001', 'T0001', 'บริษัท ตัวอย่าง จำกัด', 'INV-0001',
    '2024-03-05 00:00:00', '8471.30', 'เครื่องคอมพิวเตอร์โน้ตบุ๊ก', '1561-2556',
    'เครื่องอุปกรณ์เทคโนโลยีสารสนเทศ', NULL,
    '2024-03-05 09:30:00', 'Admin', 'กลุ่ม 1', 'ยังไม่ปิด',
    NULL, NULL, '10');

INSERT INTO tb10_nsw_lite_trader_file (trader_id, file_name) VALUES ('T0001', '1.pdf');

INSERT INTO tb10_nsw_lite_order_file_invoice (order_refer, trader_id, file_name)
VALUES ('REF-0001', 'T0001', '1.pdf');

INSERT INTO tb10_nsw_lite_operator (name, sub_did, sub_did_number, group_number, group_tel,
    mobilephone, fax)
VALUES ('สมศักดิ์ ตรวจดี', 'กองเทคโนโลยีสารสนเทศ', '1000', '1000', '022000000',
    '0890000000', '022000001');
