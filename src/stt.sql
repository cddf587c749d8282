-- Schema and seed data of a new stt.db. The build runs this file through Debian's sqlcipher
-- after PRAGMA key. What cSystemCheck creates or adds at start (invoice, invoice_detail,
-- daily_activity_not_billed, project.desc2, project_activity.invoice_detail_id,
-- project_task.notes, task.auto_resume_from_idle, the app_config trans_inv_* and backup_*
-- columns, round times N6 and U6) is left out, so its upgrade runs on the first start.

CREATE TABLE app_config (
  configId INTEGER NOT NULL PRIMARY KEY,
  last_backup_dt DATETIME NULL,
  installation_dt DATETIME NULL,
  timezone INTEGER NULL,
  last_run_dt DATETIME NULL,
  last_internet_conn_dt DATETIME NULL,
  dbversion TEXT NULL,
  user_company TEXT NULL,
  user_profession TEXT NULL,
  user_name TEXT NULL,
  user_address_line1 TEXT NULL,
  user_address_line2 TEXT NULL,
  user_address_city TEXT NULL,
  user_address_zipcode TEXT NULL,
  user_address_state_province TEXT NULL,
  user_address_country TEXT NULL,
  last_invoice_nr INTEGER NULL,
  user_comp_logo BLOB NULL,
  user_phones TEXT NULL,
  user_fax TEXT NULL,
  user_website TEXT NULL,
  user_email TEXT NULL);

CREATE TABLE icon (
  icon_id INTEGER NOT NULL PRIMARY KEY,
  name TEXT NULL,
  icon BLOB NULL,
  is_can_delete INTEGER NOT NULL);

CREATE TABLE customer (
  cust_id INTEGER NOT NULL PRIMARY KEY,
  name TEXT NOT NULL,
  desc TEXT NULL,
  address_line1 TEXT NULL,
  address_line2 TEXT NULL,
  address_city TEXT NULL,
  address_state_province TEXT NULL,
  address_zipcode TEXT NULL,
  address_country TEXT NULL,
  is_active INTEGER NOT NULL);

CREATE TABLE project_status (
  status_id INTEGER NOT NULL PRIMARY KEY,
  icon_id INTEGER NOT NULL,
  name TEXT NOT NULL,
  desc TEXT NOT NULL,
  order_nr INTEGER NOT NULL,
  is_can_change INTEGER NOT NULL);

CREATE TABLE project (
  project_id INTEGER NOT NULL PRIMARY KEY,
  status_id INTEGER NOT NULL,
  cust_id INTEGER NOT NULL,
  name TEXT NULL,
  desc TEXT NULL,
  invoice_nr TEXT NULL,
  po_nr TEXT NULL,
  created_dt DATETIME NOT NULL,
  default_task_id INTEGER NULL);

CREATE TABLE rate_type (
  rate_type_id TEXT NOT NULL PRIMARY KEY,
  name TEXT NULL,
  desc TEXT NULL);

CREATE TABLE round_time (
  round_id TEXT NOT NULL PRIMARY KEY,
  minutes INTEGER NULL,
  name TEXT NULL,
  desc TEXT NULL);

CREATE TABLE task (
  task_id INTEGER NOT NULL PRIMARY KEY,
  icon_id INTEGER NOT NULL,
  name TEXT NOT NULL,
  desc TEXT NULL,
  default_rate REAL NOT NULL,
  default_rate_type_id TEXT NOT NULL,
  default_round_id TEXT NOT NULL,
  is_active INTEGER NOT NULL,
  stop_if_idle_min INTEGER NOT NULL,
  order_nr INTEGER NOT NULL);

CREATE TABLE project_task (
  project_task_id INTEGER NOT NULL PRIMARY KEY,
  project_id INTEGER NOT NULL,
  task_id INTEGER NOT NULL,
  round_id TEXT NOT NULL,
  rate_type_id TEXT NOT NULL,
  rate REAL NULL,
  name TEXT NOT NULL,
  progress INTEGER NOT NULL);

CREATE TABLE project_activity (
  activity_id INTEGER NOT NULL PRIMARY KEY,
  project_task_id INTEGER NOT NULL,
  start_dt DATETIME NOT NULL,
  end_dt DATETIME NOT NULL,
  notes TEXT NULL);

CREATE TABLE task_progress (
  tp_id INTEGER NOT NULL PRIMARY KEY,
  tp_name TEXT NOT NULL);

CREATE VIEW daily_activity AS
  SELECT SUM(strftime('%s', end_dt) - strftime('%s', start_dt)) AS TimeSpanSeconds
        ,project_task_id AS pro_task_id
        ,date(start_dt) AS day
  FROM project_activity
  GROUP BY date(start_dt), project_task_id;

-- installation_dt stays NULL: the first start runs cSystemCheck's first-run set-up.
INSERT INTO app_config (configId, dbversion) VALUES (1, '2.8');

-- A blank 48x48 PNG for the default task icon and the project status icons.
INSERT INTO icon (icon_id, name, icon, is_can_delete) VALUES (1, 'blank', X'89504E470D0A1A0A0000000D49484452000000300000003008060000005702F9870000001F4944415478DAEDC101010000008220FFAF6E48400100000000000000002F0624300001746FBC250000000049454E44AE426082', 0);
INSERT INTO icon (icon_id, name, icon, is_can_delete) SELECT 1000, 'open', icon, 0 FROM icon WHERE icon_id = 1;
INSERT INTO icon (icon_id, name, icon, is_can_delete) SELECT 1001, 'delivered', icon, 0 FROM icon WHERE icon_id = 1;
INSERT INTO icon (icon_id, name, icon, is_can_delete) SELECT 1002, 'billed', icon, 0 FROM icon WHERE icon_id = 1;
INSERT INTO icon (icon_id, name, icon, is_can_delete) SELECT 1003, 'paid', icon, 0 FROM icon WHERE icon_id = 1;
INSERT INTO icon (icon_id, name, icon, is_can_delete) SELECT 1004, 'closed', icon, 0 FROM icon WHERE icon_id = 1;

INSERT INTO project_status (status_id, icon_id, name, desc, order_nr, is_can_change) VALUES (1, 1000, 'Open', 'Work in progress', 1, 1);
INSERT INTO project_status (status_id, icon_id, name, desc, order_nr, is_can_change) VALUES (2, 1001, 'Delivered', 'Work delivered', 2, 1);
INSERT INTO project_status (status_id, icon_id, name, desc, order_nr, is_can_change) VALUES (3, 1002, 'Billed', 'Invoice sent', 3, 1);
INSERT INTO project_status (status_id, icon_id, name, desc, order_nr, is_can_change) VALUES (4, 1003, 'Paid', 'Invoice paid', 4, 1);
INSERT INTO project_status (status_id, icon_id, name, desc, order_nr, is_can_change) VALUES (5, 1004, 'Closed', 'Project closed', 5, 1);

INSERT INTO rate_type (rate_type_id, name, desc) VALUES ('HR', 'Per hour', 'The rate is charged per hour');
INSERT INTO rate_type (rate_type_id, name, desc) VALUES ('FX', 'Fixed', 'The rate is charged once, whatever the time');

INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('N', 0, 'No rounding', 'Leave the time as it is');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('N5', 5, 'Nearest 5 min', 'Round the time to the nearest 5 minutes');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('U5', 5, 'Upper 5 min', 'Round the time to the upper 5 minutes');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('N15', 15, 'Nearest 15 min', 'Round the time to the nearest 15 minutes');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('U15', 15, 'Upper 15 min', 'Round the time to the upper 15 minutes');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('N30', 30, 'Nearest 30 min', 'Round the time to the nearest 30 minutes');
INSERT INTO round_time (round_id, minutes, name, desc) VALUES ('U30', 30, 'Upper 30 min', 'Round the time to the upper 30 minutes');

INSERT INTO task_progress (tp_id, tp_name) VALUES (0, 'Open');
INSERT INTO task_progress (tp_id, tp_name) VALUES (100, 'Done');
