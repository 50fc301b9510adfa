-- Schema of the page's data: one table a source, keyed by the admission (ip_no). Columns that
-- the page compares or subtracts are NOT NULL with defaults. Each head's view gives the net
-- AMOUNT that its bill lines show, and that the approximate list adds up.
SET client_min_messages TO warning;
DROP SCHEMA IF EXISTS public CASCADE;
CREATE SCHEMA public;

CREATE TABLE patient (
    pt_no       varchar(10) PRIMARY KEY,
    sac_alias   varchar(10) NOT NULL DEFAULT '',
    ptc_ptname  varchar(35) NOT NULL,
    ptc_mobile  varchar(15) NOT NULL DEFAULT '',
    ptc_email   varchar(60) NOT NULL DEFAULT '',
    ptc_type    varchar(6)  NOT NULL DEFAULT 'CASH' CHECK (ptc_type IN ('CASH', 'CREDIT'))
);

CREATE TABLE admission (
    ip_no              varchar(12) PRIMARY KEY,
    pt_no              varchar(10) NOT NULL REFERENCES patient,
    ipd_date           timestamp   NOT NULL,
    discharged         char(1)     NOT NULL DEFAULT 'N',
    ipc_bystanderphone varchar(15) NOT NULL DEFAULT '',
    bdc_no             varchar(10) NOT NULL DEFAULT '',
    nurstation         varchar(30) NOT NULL DEFAULT '',
    doc_name           varchar(35) NOT NULL DEFAULT '',
    cuc_name           varchar(35) NOT NULL DEFAULT '',
    insured            char(1)     NOT NULL DEFAULT 'N',
    pkc_status         char(1)     NOT NULL DEFAULT 'N'
);

CREATE TABLE roomrent (
    ip_no          varchar(12)   NOT NULL REFERENCES admission,
    bdc_no         varchar(10)   NOT NULL,
    rtc_desc       varchar(30)   NOT NULL,
    rmd_occupdate  timestamp     NOT NULL,
    rmd_relesedate timestamp,
    patienttype    varchar(15)   NOT NULL DEFAULT 'Patient',
    rent           numeric(12,2) NOT NULL DEFAULT 0,
    days           numeric(6,2)  NOT NULL DEFAULT 0,
    discamt        numeric(12,2) NOT NULL DEFAULT 0,
    tax            numeric(12,2) NOT NULL DEFAULT 0,
    pk_code        char(1)       NOT NULL DEFAULT 'N'
);

-- Services and pastry in one table: kind 'S' a service, 'P' pastry.
CREATE TABLE service (
    ip_no           varchar(12)   NOT NULL REFERENCES admission,
    kind            char(1)       NOT NULL DEFAULT 'S' CHECK (kind IN ('S', 'P')),
    svd_date        timestamp     NOT NULL,
    pdc_desc        varchar(40)   NOT NULL,
    doctor          varchar(35)   NOT NULL DEFAULT '',
    svn_qty         numeric(8,2)  NOT NULL DEFAULT 1,
    svn_rate        numeric(12,2) NOT NULL DEFAULT 0,
    svn_disamt      numeric(12,2) NOT NULL DEFAULT 0,
    ip_copaymentper numeric(5,2)  NOT NULL DEFAULT 0,
    tottax          numeric(12,2) NOT NULL DEFAULT 0,
    rpc_scheme      char(1)       NOT NULL DEFAULT 'N',
    pk_code         char(1)       NOT NULL DEFAULT 'N'
);

CREATE TABLE visit (
    ip_no            varchar(12)   NOT NULL REFERENCES admission,
    vsd_date         timestamp     NOT NULL,
    visittype        varchar(20)   NOT NULL,
    doc_name         varchar(35)   NOT NULL,
    vsn_rate         numeric(12,2) NOT NULL DEFAULT 0,
    vsn_disamt       numeric(12,2) NOT NULL DEFAULT 0,
    vsn_copaymentper numeric(5,2)  NOT NULL DEFAULT 0,
    tottax           numeric(12,2) NOT NULL DEFAULT 0,
    rpc_scheme       char(1)       NOT NULL DEFAULT 'N',
    pk_code          char(1)       NOT NULL DEFAULT 'N'
);

CREATE TABLE surgery (
    ip_no            varchar(12)   NOT NULL REFERENCES admission,
    sr_slno          integer       NOT NULL,
    srd_date         timestamp     NOT NULL,
    src_desc         varchar(40)   NOT NULL,
    amount           numeric(12,2) NOT NULL DEFAULT 0,
    srn_theardis     numeric(12,2) NOT NULL DEFAULT 0,
    srn_operdis      numeric(12,2) NOT NULL DEFAULT 0,
    srn_opercopayamt numeric(12,2) NOT NULL DEFAULT 0,
    srn_thercopayamt numeric(12,2) NOT NULL DEFAULT 0,
    taxamount        numeric(12,2) NOT NULL DEFAULT 0
);

CREATE TABLE advance (
    ip_no           varchar(12)   NOT NULL REFERENCES admission,
    ard_date        timestamp     NOT NULL,
    arn_cash        numeric(12,2) NOT NULL DEFAULT 0,
    arn_cheque      numeric(12,2) NOT NULL DEFAULT 0,
    arn_card        numeric(12,2) NOT NULL DEFAULT 0,
    arc_description varchar(60)   NOT NULL DEFAULT ''
);

CREATE TABLE labbill (
    ip_no         varchar(12)   NOT NULL REFERENCES admission,
    bm_no         varchar(12)   NOT NULL,
    bmd_date      timestamp     NOT NULL,
    pdc_desc      varchar(40)   NOT NULL,
    pdn_qty       numeric(8,2)  NOT NULL DEFAULT 1,
    pdn_rate      numeric(12,2) NOT NULL DEFAULT 0,
    bmn_disamt    numeric(12,2) NOT NULL DEFAULT 0,
    rpn_copayment numeric(12,2) NOT NULL DEFAULT 0,
    bmn_refund    numeric(12,2) NOT NULL DEFAULT 0,
    tottax        numeric(12,2) NOT NULL DEFAULT 0,
    rettax        numeric(12,2) NOT NULL DEFAULT 0,
    pk_code       char(1)       NOT NULL DEFAULT 'N'
);

CREATE TABLE pharmacybill (
    ip_no              varchar(12)   NOT NULL REFERENCES admission,
    bm_no              varchar(12)   NOT NULL,
    bmd_date           timestamp     NOT NULL,
    doc_name           varchar(35)   NOT NULL DEFAULT '',
    bmn_gramt          numeric(12,2) NOT NULL DEFAULT 0,
    bmn_disamt         numeric(12,2) NOT NULL DEFAULT 0,
    bmn_mretamt        numeric(12,2) NOT NULL DEFAULT 0,
    rpn_totcopayment   numeric(12,2) NOT NULL DEFAULT 0,
    bmn_cessch         numeric(12,2) NOT NULL DEFAULT 0,
    bmn_saletaxch      numeric(12,2) NOT NULL DEFAULT 0,
    taxret             numeric(12,2) NOT NULL DEFAULT 0,
    rpn_finalptpayable numeric(12,2) NOT NULL DEFAULT 0
);

-- Every view gives AMOUNT (the net that the line shows), DISC and GROSS, and most NETTAX.
-- The co-payment is the line's own column, but for surgery (COPAY: its two co-payments).
CREATE VIEW v_roomrent AS
    SELECT *, rent AS amount, discamt AS disc, rent + discamt AS gross, tax AS nettax
    FROM roomrent;

CREATE VIEW v_service AS
    SELECT *, (svn_qty * svn_rate)::numeric(12,2) AS gross, (svn_qty * svn_rate - svn_disamt)::numeric(12,2) AS amount,
           svn_disamt AS disc,
           CASE WHEN svn_qty * svn_rate = 0 THEN 0 ELSE round(svn_disamt * 100 / (svn_qty * svn_rate), 2) END AS conperc,
           round((svn_qty * svn_rate - svn_disamt) * ip_copaymentper / 100, 2) AS ip_copayment, tottax AS nettax
    FROM service;

CREATE VIEW v_visit AS
    SELECT *, vsn_rate - vsn_disamt AS amount, vsn_rate AS gross, vsn_disamt AS disc,
           CASE WHEN vsn_rate = 0 THEN 0 ELSE round(vsn_disamt * 100 / vsn_rate, 2) END AS conperc,
           round((vsn_rate - vsn_disamt) * vsn_copaymentper / 100, 2) AS vsn_copayment, tottax AS nettax
    FROM visit;

CREATE VIEW v_surgery AS
    SELECT *, srn_theardis + srn_operdis AS disc, amount + srn_theardis + srn_operdis AS gross,
           srn_opercopayamt + srn_thercopayamt AS copay, taxamount AS nettax
    FROM surgery;

CREATE VIEW v_advance AS
    SELECT *, arn_cash + arn_cheque + arn_card AS balance, arn_cash + arn_cheque + arn_card AS amount,
           0::numeric AS disc, arn_cash + arn_cheque + arn_card AS gross
    FROM advance;

CREATE VIEW v_labbill AS
    SELECT *, (pdn_qty * pdn_rate - bmn_disamt - bmn_refund)::numeric(12,2) AS amount, bmn_disamt AS disc,
           (pdn_qty * pdn_rate)::numeric(12,2) AS gross, tottax - rettax AS nettax,
           bmn_refund AS ret
    FROM labbill;

CREATE VIEW v_pharmacybill AS
    SELECT *, bmn_gramt - bmn_disamt - bmn_mretamt AS amount, bmn_disamt AS disc, bmn_gramt AS gross,
           bmn_saletaxch - taxret AS nettax, bmn_mretamt AS ret
    FROM pharmacybill;

-- One row an admission: each head's net, their sum (amount) and the advance received.
CREATE VIEW v_approximate AS
    SELECT a.*, p.sac_alias, p.ptc_ptname, p.ptc_mobile, p.ptc_email, p.ptc_type, h.*,
           h.roomrent + h.service + h.visit + h.surgery + h.pharmacy + h.lab AS amount
    FROM admission a
    JOIN patient p ON p.pt_no = a.pt_no
    CROSS JOIN LATERAL (SELECT
        (SELECT COALESCE(SUM(amount), 0) FROM v_roomrent l WHERE l.ip_no = a.ip_no) AS roomrent,
        (SELECT COALESCE(SUM(amount), 0) FROM v_service l WHERE l.ip_no = a.ip_no) AS service,
        (SELECT COALESCE(SUM(amount), 0) FROM v_visit l WHERE l.ip_no = a.ip_no) AS visit,
        (SELECT COALESCE(SUM(amount), 0) FROM v_surgery l WHERE l.ip_no = a.ip_no) AS surgery,
        (SELECT COALESCE(SUM(amount), 0) FROM v_pharmacybill l WHERE l.ip_no = a.ip_no) AS pharmacy,
        (SELECT COALESCE(SUM(amount), 0) FROM v_labbill l WHERE l.ip_no = a.ip_no) AS lab,
        (SELECT COALESCE(SUM(amount), 0) FROM v_advance l WHERE l.ip_no = a.ip_no) AS advanceamount) h;
