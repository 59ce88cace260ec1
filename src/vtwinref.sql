CREATE TABLE bike (ID INTEGER PRIMARY KEY AUTOINCREMENT, bcode TEXT, model TEXT, fyear INTEGER, byear INTEGER, mileage INTEGER, vin TEXT, pic1 TEXT, pic2 TEXT, pic3 TEXT, pic4 TEXT);
CREATE TABLE bikecode (ID INTEGER PRIMARY KEY AUTOINCREMENT, Bikec TEXT, "desc" TEXT, Family TEXT, vincode TEXT, year1 INTEGER, year2 INTEGER, user1 TEXT, user2 INTEGER, user3 TEXT, user4 TEXT, user5 TEXT);
CREATE TABLE capacities (ID INTEGER PRIMARY KEY AUTOINCREMENT, bikeID TEXT, oil TEXT, "primary" TEXT, transmission TEXT, code TEXT, myear1 INTEGER, myear2 INTEGER);
CREATE TABLE cart (ID INTEGER PRIMARY KEY AUTOINCREMENT, partnum TEXT, "desc" TEXT, qty INTEGER, labor BOOLEAN, price NUMERIC, notes TEXT, vendor TEXT, cat TEXT, subcat TEXT, fits TEXT, cdate DATETIME, procname TEXT, procact TEXT, vin TEXT);
CREATE TABLE catagories (ID INTEGER PRIMARY KEY AUTOINCREMENT, cat TEXT, "desc" TEXT);
CREATE TABLE engine (ID INTEGER PRIMARY KEY AUTOINCREMENT, vinc TEXT, "desc" TEXT, esize TEXT, einches INTEGER);
CREATE TABLE fitment (ID INTEGER PRIMARY KEY AUTOINCREMENT, partnumid TEXT, year_begin INTEGER, year_end INTEGER, bikecode TEXT, notes TEXT, vincode TEXT, intdate TEXT, catID INTEGER, subcatID INTEGER, placementID INTEGER, qty INTEGER);
CREATE TABLE intdate (ID INTEGER PRIMARY KEY AUTOINCREMENT, bikec TEXT, intdatecode TEXT, "desc" TEXT);
CREATE TABLE maintitem (ID INTEGER PRIMARY KEY AUTOINCREMENT, maintrecID INTEGER, partnum TEXT, idesc TEXT, qty INTEGER, price NUMERIC, inotes TEXT, vend TEXT, cat INTEGER, subcat INTEGER, fits INTEGER, vin TEXT, rdate DATETIME, miles INTEGER, labor BOOLEAN, vendID INTEGER);
CREATE TABLE maintrec (ID INTEGER PRIMARY KEY AUTOINCREMENT, vin TEXT, mileage INTEGER, serv TEXT, servID INTEGER, servdesc TEXT, mdate DATETIME, vend TEXT, vendID INTEGER, mrnotes TEXT, servproc TEXT, shopRC INTEGER, inccmt INTEGER);
CREATE TABLE myear (ID INTEGER PRIMARY KEY AUTOINCREMENT, vincode TEXT, year1 TEXT);
CREATE TABLE notes (ID INTEGER PRIMARY KEY AUTOINCREMENT, text1 TEXT, eztitle TEXT, pic TEXT);
CREATE TABLE partnum (ID INTEGER PRIMARY KEY AUTOINCREMENT, oemnum TEXT, "desc" TEXT, notes TEXT, vendor TEXT, supercede TEXT);
CREATE TABLE placement (ID INTEGER PRIMARY KEY AUTOINCREMENT, catID INTEGER, subcatID INTEGER, Fits TEXT, ID1 INTEGER);
CREATE TABLE procacts (ID INTEGER PRIMARY KEY AUTOINCREMENT, servproc TEXT, pacts TEXT);
CREATE TABLE procitems (ID INTEGER PRIMARY KEY AUTOINCREMENT, procID INTEGER, procdesc TEXT, cat INTEGER, subcat INTEGER, placeID INTEGER, procaction TEXT);
CREATE TABLE procs (ID INTEGER PRIMARY KEY AUTOINCREMENT, procname TEXT);
CREATE TABLE promocode (ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE serv (ID INTEGER PRIMARY KEY AUTOINCREMENT, servdesc TEXT, myear1 INTEGER, mileage INTEGER, vincd TEXT);
CREATE TABLE servitem (ID INTEGER PRIMARY KEY AUTOINCREMENT, catID1 INTEGER, subcatID INTEGER, PlaceID INTEGER, vincode TEXT, fitmentID INTEGER, servprocID INTEGER, servID INTEGER, snotes TEXT);
CREATE TABLE servproc (ID INTEGER PRIMARY KEY AUTOINCREMENT, procdesc TEXT, servID TEXT, servproc TEXT, m1000 TEXT, m2500 TEXT, m5000 TEXT, m7500 TEXT, m10000 TEXT, m12500 TEXT, m15000 TEXT, m17500 TEXT, m20000 TEXT, m22500 TEXT, m25000 TEXT, m27500 TEXT, m30000 TEXT, m32500 TEXT, m35000 TEXT, m37500 TEXT, m40000 TEXT, m42500 TEXT, m45000 TEXT, m47500 TEXT, m50000 TEXT, dyna REAL, tour REAL, softtail TEXT, myear1 REAL, sporster TEXT, myear2 REAL, m500 TEXT, softtail1 BLOB, springer INTEGER);
CREATE TABLE servproctemp (ID INTEGER PRIMARY KEY AUTOINCREMENT, servproc TEXT, procaction TEXT, mileage INTEGER, vend TEXT, myear INTEGER, vin TEXT, price INTEGER);
CREATE TABLE shops (ID INTEGER PRIMARY KEY AUTOINCREMENT);
CREATE TABLE subcat (ID INTEGER PRIMARY KEY AUTOINCREMENT, catID INTEGER, scat TEXT, ID1 INTEGER);
CREATE TABLE torquespec (ID INTEGER PRIMARY KEY AUTOINCREMENT, tdesc TEXT, tspec TEXT, myear1 INTEGER, myear2 INTEGER, family TEXT);
CREATE TABLE vendors (ID INTEGER PRIMARY KEY AUTOINCREMENT, vname TEXT, vaddy TEXT, vaddy2 TEXT, vcity TEXT, vstate TEXT, vzip INTEGER, vphone INTEGER, vfax TEXT, tname TEXT, tphone INTEGER, tname2 TEXT, tphone2 INTEGER, vnotes TEXT, vzip1 TEXT, vphone1 TEXT, tphone1 TEXT, tphone21 TEXT);
CREATE TABLE vincode (ID INTEGER PRIMARY KEY AUTOINCREMENT, modeld TEXT, engine TEXT, intdate TEXT, myear INTEGER);

INSERT INTO bikecode (Bikec, "desc", Family, vincode, year1, year2) VALUES ('FLSTC', 'Heritage Softail Classic', 'SOFTAIL', 'BJ', 2000, 2010);
INSERT INTO vincode (modeld, engine, intdate, myear) VALUES ('BJ', 'Twin Cam 88B', 'FLSTC', 2004);
INSERT INTO servproc (servproc, m1000, m2500, m5000, m7500, m10000, m12500, m15000, m17500, m20000, m22500, m25000, m27500, m30000, m32500, m35000, m37500, m40000, m42500, m45000, m47500, m50000, myear1, myear2)
  VALUES ('Engine Oil', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 'Inspect', 'Replace', 2000, 2010);
INSERT INTO servproc (servproc, m1000, m2500, m5000, m7500, m10000, m12500, m15000, m17500, m20000, m22500, m25000, m27500, m30000, m32500, m35000, m37500, m40000, m42500, m45000, m47500, m50000, myear1, myear2)
  VALUES ('Primary Chaincase Lubricant', 'Replace', '', 'Inspect', '', 'Replace', '', 'Inspect', '', 'Replace', '', 'Inspect', '', 'Replace', '', 'Inspect', '', 'Replace', '', 'Inspect', '', 'Replace', 2000, 2010);
INSERT INTO servproc (servproc, m1000, m2500, m5000, m7500, m10000, m12500, m15000, m17500, m20000, m22500, m25000, m27500, m30000, m32500, m35000, m37500, m40000, m42500, m45000, m47500, m50000, myear1, myear2)
  VALUES ('Spark Plugs', '', '', '', '', 'Inspect', '', '', '', 'Replace', '', '', '', 'Inspect', '', '', '', 'Replace', '', '', '', 'Inspect', 2000, 2010);
INSERT INTO procacts (servproc, pacts) VALUES ('Engine Oil', 'Replace'), ('Engine Oil', 'Inspect'), ('Primary Chaincase Lubricant', 'Replace'), ('Primary Chaincase Lubricant', 'Inspect'), ('Spark Plugs', 'Replace'), ('Spark Plugs', 'Inspect');
INSERT INTO catagories (cat, "desc") VALUES ('Engine', 'Engine service parts'), ('Ignition', 'Ignition parts');
INSERT INTO subcat (catID, scat) VALUES (1, 'Oil Filter'), (2, 'Spark Plug');
INSERT INTO placement (catID, subcatID, Fits) VALUES (1, 1, 'Engine'), (2, 2, 'Front and Rear Cylinder');
INSERT INTO procitems (procdesc, procaction, cat, subcat, placeID) VALUES ('Engine Oil', 'Replace', 1, 1, 1), ('Spark Plugs', 'Replace', 2, 2, 2);
INSERT INTO partnum (oemnum, "desc", notes, vendor) VALUES ('63731-99A', 'Oil Filter, Chrome', 'Twin Cam', 'OEM'), ('32310-99A', 'Spark Plug 6R12', 'Set of two', 'OEM');
INSERT INTO fitment (partnumid, year_begin, year_end, bikecode, notes, vincode, catID, subcatID, placementID, qty) VALUES ('63731-99A', 2000, 2010, 'FLSTC', 'All Twin Cam', 'BJ', 1, 1, 1, 1), ('32310-99A', 2000, 2010, 'FLSTC', 'Gap .038-.043', 'BJ', 2, 2, 2, 2);
INSERT INTO torquespec (tdesc, tspec, myear1, myear2, family) VALUES ('Oil Drain Plug', '14-21 ft-lbs', 2000, 2010, 'SOFTAIL'), ('Spark Plugs', '12-18 ft-lbs', 2000, 2010, 'SOFTAIL');
INSERT INTO capacities (bikeID, oil, "primary", transmission, myear1, myear2) VALUES ('FLS', '4 qts', '32 oz', '24 oz', 2001, 2005);
INSERT INTO vendors (vname, vaddy, vcity, vstate, vzip, vphone, vnotes) VALUES ('Main Street Cycles', '12 Main St', 'Springfield', 'IL', 62701, 5550100, 'Dealer'), ('Backyard Garage', '4 Elm Ave', 'Peoria', 'IL', 61602, 5550199, 'Do it yourself');
INSERT INTO notes (text1, eztitle) VALUES ('Check the oil level with the bike upright after a short ride.', 'Oil level'), ('Torque the spark plugs cold.', 'Spark plugs');
