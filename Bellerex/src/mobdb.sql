-- Schema of mobdb.mdb, the shop database (SQLite). Columns follow the order of the positional inserts.
-- Text compares without case, dates are yyyy-MM-dd text in DATE columns, users.utype is a PersonType.
CREATE TABLE item_mas (icode TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, iname TEXT COLLATE NOCASE,
  imodel TEXT COLLATE NOCASE, imanu TEXT COLLATE NOCASE, mstock NUMERIC, taxp NUMERIC, mrp NUMERIC,
  locn TEXT COLLATE NOCASE, ipack TEXT COLLATE NOCASE, icateg TEXT COLLATE NOCASE, psupp TEXT COLLATE NOCASE);
CREATE TABLE item_stock (icode TEXT COLLATE NOCASE NOT NULL, ibatch TEXT COLLATE NOCASE NOT NULL,
  iname TEXT COLLATE NOCASE, irate NUMERIC, mrp NUMERIC, taxp NUMERIC, cdisc NUMERIC, cstock NUMERIC,
  edate DATE, mrate NUMERIC, PRIMARY KEY (icode, ibatch));
CREATE TABLE supp_mas (scode TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, sname TEXT COLLATE NOCASE,
  saddr TEXT COLLATE NOCASE, splace TEXT COLLATE NOCASE, sphone TEXT COLLATE NOCASE, semail TEXT COLLATE NOCASE,
  stinno TEXT COLLATE NOCASE, pname TEXT COLLATE NOCASE, pdesig TEXT COLLATE NOCASE, paddr TEXT COLLATE NOCASE,
  pphone TEXT COLLATE NOCASE, scateg TEXT COLLATE NOCASE);
CREATE TABLE cust_mas (scode TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, sname TEXT COLLATE NOCASE,
  saddr TEXT COLLATE NOCASE, splace TEXT COLLATE NOCASE DEFAULT 'Nil', sphone TEXT COLLATE NOCASE,
  semail TEXT COLLATE NOCASE, stinno TEXT COLLATE NOCASE, pname TEXT COLLATE NOCASE DEFAULT 'Nil',
  pdesig TEXT COLLATE NOCASE DEFAULT 'Nil', paddr TEXT COLLATE NOCASE DEFAULT 'Nil',
  pphone TEXT COLLATE NOCASE DEFAULT 'Nil', scateg TEXT COLLATE NOCASE DEFAULT 'Nil');
CREATE TABLE purch_mas (billno TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, bdate DATE, scode TEXT COLLATE NOCASE,
  sname TEXT COLLATE NOCASE, apaid NUMERIC DEFAULT 0);
CREATE TABLE purch_det (billno TEXT COLLATE NOCASE NOT NULL, slno NUMERIC NOT NULL, icode TEXT COLLATE NOCASE,
  ibatch TEXT COLLATE NOCASE, iname TEXT COLLATE NOCASE, mrp NUMERIC, taxp NUMERIC, irate NUMERIC, iqty NUMERIC,
  cdisc NUMERIC, NValue NUMERIC, taxamt NUMERIC, totamt NUMERIC, discfree NUMERIC, edate DATE,
  PRIMARY KEY (billno, slno));
CREATE TABLE purch_acc (billno TEXT COLLATE NOCASE NOT NULL, adate DATE, scode TEXT COLLATE NOCASE, tamt NUMERIC,
  pamt NUMERIC, adesc TEXT COLLATE NOCASE, pmode TEXT COLLATE NOCASE, chqno TEXT COLLATE NOCASE, chqdate DATE,
  remarks TEXT COLLATE NOCASE);
CREATE TABLE sales_mas (billno NUMERIC NOT NULL PRIMARY KEY, bdate DATE, ccode TEXT COLLATE NOCASE,
  cname TEXT COLLATE NOCASE);
CREATE TABLE sales_det (billno NUMERIC NOT NULL, slno NUMERIC, icode TEXT COLLATE NOCASE, ibatch TEXT COLLATE NOCASE,
  iname TEXT COLLATE NOCASE, mrp NUMERIC, taxp NUMERIC, qty NUMERIC, cdisc NUMERIC, NValue NUMERIC, taxamt NUMERIC,
  totamt NUMERIC, discfree NUMERIC, edate DATE, idesc TEXT COLLATE NOCASE);
CREATE TABLE sales_acc (billno NUMERIC NOT NULL, adate DATE, ccode TEXT COLLATE NOCASE, tamt NUMERIC, pamt NUMERIC,
  adesc TEXT COLLATE NOCASE, pmode TEXT COLLATE NOCASE, chqno TEXT COLLATE NOCASE, chqdate DATE,
  remarks TEXT COLLATE NOCASE);
CREATE TABLE users (uname TEXT COLLATE NOCASE NOT NULL PRIMARY KEY, upass TEXT, utype INTEGER);
INSERT INTO users VALUES ('admin', 'admin', 0);
CREATE VIEW purch_summ AS SELECT m.billno, m.bdate, m.scode, m.sname, a.tamt, a.pamt
  FROM purch_mas m JOIN purch_acc a ON a.billno = m.billno;
CREATE VIEW sales_summ AS SELECT m.billno, m.bdate, m.ccode, m.cname, m.cname AS cname1, a.tamt, a.pamt
  FROM sales_mas m JOIN sales_acc a ON a.billno = m.billno;
CREATE VIEW profit_summ AS SELECT d.icode, d.iname, d.ibatch, d.mrp, s.irate AS prate, d.qty, m.bdate,
  s.irate * d.qty AS t1, d.mrp * d.qty AS t2, (d.mrp - s.irate) * d.qty AS t3
  FROM sales_det d JOIN sales_mas m ON m.billno = d.billno
  LEFT JOIN item_stock s ON s.icode = d.icode AND s.ibatch = d.ibatch;
CREATE VIEW stock_view AS SELECT s.icode, s.ibatch, i.iname, s.cstock, s.edate, s.irate, s.mrate, i.mrp, i.taxp,
  i.imodel, i.ipack, i.imanu, i.icateg, i.locn, i.psupp
  FROM item_stock s JOIN item_mas i ON i.icode = s.icode;
CREATE VIEW QSales_Det AS SELECT d.billno, d.slno, d.icode, d.ibatch, d.iname, d.mrp, d.qty, m.bdate, m.ccode, m.cname
  FROM sales_det d JOIN sales_mas m ON m.billno = d.billno;
