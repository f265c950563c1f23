-- MyMinimart database (SQLite), made on first open when the database file does not exist.
-- Column order matters: the forms read several tables by position (Select *).
CREATE TABLE datashop (sh_name TEXT, sh_owner TEXT, sh_regis TEXT, sh_vat_no TEXT, sh_address TEXT,
  sh_tel TEXT, sh_fax TEXT, sh_website TEXT, sh_email TEXT, sh_vat_rate REAL);
CREATE TABLE setting (rgb11 TEXT, rgb12 TEXT, rgb13 TEXT, rgb21 TEXT, rgb22 TEXT, rgb23 TEXT,
  rgb31 TEXT, rgb32 TEXT, rgb33 TEXT, rgb41 TEXT, rgb42 TEXT, rgb43 TEXT, rgb51 TEXT, rgb52 TEXT, rgb53 TEXT);
CREATE TABLE login (login_id TEXT PRIMARY KEY, login_password TEXT, login_name TEXT, permit_product TEXT,
  permit_member TEXT, permit_return TEXT, permit_cost TEXT, permit_nouse TEXT);
CREATE TABLE member (member_id TEXT PRIMARY KEY, member_idcode TEXT, member_name TEXT, member_shop TEXT,
  member_address TEXT, member_tel TEXT, member_fax TEXT, member_email TEXT);
CREATE TABLE sale (run_id TEXT, member_id TEXT, pro_date DATETIME, pro_code TEXT, pro_grp TEXT, pro_name TEXT,
  pro_qty INTEGER, pro_type TEXT, pro_unit REAL, pro_discount REAL, pro_price REAL, vat_type INTEGER,
  vat_ratio REAL, vat_less REAL, vat_cost REAL, pro_sum REAL, price_cost REAL, price_cost_sum REAL,
  price_cost_sum_total REAL, sale_name TEXT, sale_time TEXT, sale_pay TEXT, pay_date DATETIME);
CREATE TABLE groupproduct (grp_id TEXT PRIMARY KEY, grp_name TEXT);
CREATE TABLE product (pro_date DATETIME, pro_code TEXT PRIMARY KEY, grp_id TEXT, pro_name TEXT, pro_qty INTEGER,
  pro_type TEXT, pro_price_sale REAL, pro_price_cost REAL);
CREATE TABLE groupcus (grp_id TEXT PRIMARY KEY, grp_name TEXT);
CREATE TABLE brand (brand_id TEXT PRIMARY KEY, brand_name TEXT);
CREATE TABLE datamanager (dm_id TEXT PRIMARY KEY, dm_name TEXT);
CREATE TABLE claimaddress (claim_add_id TEXT PRIMARY KEY, claim_add_name TEXT);
CREATE TABLE claimpro (claim_pro_id TEXT PRIMARY KEY, claim_pro_name TEXT);
CREATE TABLE status (status_name TEXT);
CREATE TABLE fix (Trun_id TEXT PRIMARY KEY, dtp_receive DATETIME, Tuser TEXT, Tcus TEXT, Taddress TEXT, Ttel TEXT,
  Tpro TEXT, Tbrand TEXT, Tmodel TEXT, Tcolor TEXT, Tsn TEXT, Tmanage TEXT, Ccd TEXT, Csp TEXT, Cbag TEXT,
  Cac TEXT, Cadap TEXT, Cmouse TEXT, Cusb TEXT, Ckb TEXT, Cbox TEXT, Tother TEXT, Tlost TEXT, Tarai TEXT,
  Tmoney_rate TEXT, dtp_give DATETIME, Tstatus TEXT, Tassure INTEGER, dtp_assure DATETIME, Tcost REAL,
  Tcost_cus REAL, Tmoney REAL, TCdevice1 TEXT, TCbrand1 TEXT, TCto1 TEXT, TCsend1 TEXT, TCreceive1 TEXT,
  TCdevice2 TEXT, TCbrand2 TEXT, TCto2 TEXT, TCsend2 TEXT, TCreceive2 TEXT);
CREATE TABLE remark (refix1 TEXT, refix2 TEXT, refix3 TEXT, regive1 TEXT, regive2 TEXT, regive3 TEXT);
CREATE TABLE billdata (Bid TEXT, Bdata TEXT);
CREATE TABLE Quotation (Qid TEXT, Qdate DATETIME, Qadd1 TEXT, Qadd2 TEXT, Qadd3 TEXT, Qto TEXT, Qname TEXT,
  Qshopname TEXT, Qregis TEXT, Qvatno TEXT, Qaddress TEXT, Qtel TEXT, Qsum_sale TEXT, Qvat TEXT, Qsumvat TEXT,
  Qtotal TEXT, Qthaibaht TEXT, Qlife TEXT, Qsubmit TEXT, Qremark TEXT, Qsign TEXT, Qpos TEXT,
  Q1 TEXT, Q2 TEXT, Q3 TEXT, Q4 TEXT, Q5 TEXT, Q6 TEXT);

INSERT INTO datashop VALUES ('ร้านของฉัน', '', '', '', '99 ถนนสุขุมวิท กรุงเทพฯ', '02-000-0000', '', '', '', 7);
INSERT INTO setting VALUES ('255', '250', '215', '225', '255', '215', '215', '245', '255', '245', '225', '210', '255', '233', '233');
INSERT INTO login VALUES ('admin', '123', 'ผู้ดูแลระบบ', '1', '1', '1', '1', '0');
INSERT INTO member VALUES ('00000', '', 'เงินสด', '', '', '', '', '');
INSERT INTO remark VALUES ('', '', '', '', '', '');
INSERT INTO status VALUES ('กำลังซ่อม');
INSERT INTO status VALUES ('ซ่อมเสร็จแล้ว');
INSERT INTO status VALUES ('คืนสินค้าแล้ว');
INSERT INTO status VALUES ('ส่งศูนย์บริการ');
INSERT INTO status VALUES ('ซ่อมไม่ได้ ส่งคืน');
INSERT INTO status VALUES ('รอเคลมอุปกรณ์');
INSERT INTO status VALUES ('PO');
INSERT INTO billdata VALUES ('01', '');
INSERT INTO billdata VALUES ('02', '');
INSERT INTO billdata VALUES ('03', '');
INSERT INTO billdata VALUES ('04', '');
INSERT INTO billdata VALUES ('05', '');
INSERT INTO billdata VALUES ('06', '');
INSERT INTO billdata VALUES ('07', '');
INSERT INTO billdata VALUES ('08', '');
INSERT INTO billdata VALUES ('09', '');
INSERT INTO billdata VALUES ('10', '');
