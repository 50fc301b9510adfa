-- Demonstration data: four admitted patients (cash and credit, insured and not) with lines in
-- every head, and one discharged patient that no search returns.
INSERT INTO patient (pt_no, sac_alias, ptc_ptname, ptc_mobile, ptc_email, ptc_type) VALUES
    ('P1001', 'Mr', 'Anil Kumar', '9847000001', 'anil@example.com', 'CASH'),
    ('P1002', 'Mrs', 'Beena Thomas', '9847000002', 'beena@example.com', 'CREDIT'),
    ('P1003', 'Mr', 'Chandran Pillai', '9847000003', '', 'CASH'),
    ('P1004', 'Ms', 'Deepa Varghese', '9847000004', 'deepa@example.com', 'CREDIT'),
    ('P1005', 'Mr', 'Eldho Jose', '9847000005', '', 'CASH');

INSERT INTO admission (ip_no, pt_no, ipd_date, discharged, ipc_bystanderphone, bdc_no, nurstation, doc_name, cuc_name, insured, pkc_status) VALUES
    ('IP26001', 'P1001', '2026-12-01 08:00', 'N', '9847100001', 'B102', 'Ward A', 'Dr. Meera Nair', 'General', 'N', 'N'),
    ('IP26002', 'P1002', '2026-12-05 10:30', 'N', '9847100002', 'ICU-3', 'ICU', 'Dr. Rajesh Menon', 'Star Health', 'Y', 'N'),
    ('IP26003', 'P1003', '2026-12-10 14:15', 'N', '9847100003', 'B210', 'Ward B', 'Dr. Meera Nair', 'General', 'N', 'N'),
    ('IP26004', 'P1004', '2026-12-12 09:45', 'N', '9847100004', 'B105', 'Ward A', 'Dr. Suresh Babu', 'Acme Corp', 'Y', 'Y'),
    ('IP26005', 'P1005', '2026-11-20 11:00', 'Y', '9847100005', 'B101', 'Ward A', 'Dr. Meera Nair', 'General', 'N', 'N');

INSERT INTO roomrent (ip_no, bdc_no, rtc_desc, rmd_occupdate, rmd_relesedate, rent, days, discamt, tax, pk_code) VALUES
    ('IP26001', 'B101', 'General Ward', '2026-12-01 08:00', '2026-12-04 08:00', 1500.00, 3, 100.00, 75.00, 'N'),
    ('IP26001', 'B102', 'Semi Private', '2026-12-04 08:00', NULL, 2000.00, 2, 0, 100.00, 'N'),
    ('IP26002', 'ICU-3', 'ICU', '2026-12-05 10:30', NULL, 8000.00, 2, 0, 400.00, 'N'),
    ('IP26003', 'B210', 'General Ward', '2026-12-10 14:15', NULL, 1200.00, 1, 0, 60.00, 'N'),
    ('IP26004', 'B105', 'Private', '2026-12-12 09:45', NULL, 3000.00, 2, 0, 150.00, 'Y'),
    ('IP26005', 'B101', 'General Ward', '2026-11-20 11:00', '2026-11-23 11:00', 1500.00, 3, 0, 75.00, 'N');

INSERT INTO service (ip_no, kind, svd_date, pdc_desc, doctor, svn_qty, svn_rate, svn_disamt, ip_copaymentper, tottax, rpc_scheme, pk_code) VALUES
    ('IP26001', 'S', '2026-12-01 09:00', 'Blood Test CBC', 'Dr. Meera Nair', 2, 250.00, 50.00, 0, 0, 'N', 'N'),
    ('IP26001', 'S', '2026-12-02 11:00', 'X-Ray Chest', 'Dr. Meera Nair', 1, 600.00, 0, 0, 30.00, 'N', 'N'),
    ('IP26001', 'P', '2026-12-02 12:00', 'Pastry Kit', '', 3, 100.00, 0, 0, 0, 'N', 'N'),
    ('IP26002', 'S', '2026-12-05 11:00', 'ECG', 'Dr. Rajesh Menon', 1, 400.00, 0, 10, 20.00, 'Y', 'N'),
    ('IP26002', 'P', '2026-12-05 13:00', 'Diet Pack', '', 2, 150.00, 0, 0, 0, 'Y', 'N'),
    ('IP26003', 'S', '2026-12-10 15:00', 'Dressing', 'Dr. Meera Nair', 1, 200.00, 0, 0, 0, 'N', 'N'),
    ('IP26004', 'S', '2026-12-12 12:00', 'MRI Brain', 'Dr. Suresh Babu', 1, 6000.00, 600.00, 10, 300.00, 'Y', 'Y'),
    ('IP26005', 'S', '2026-11-21 10:00', 'Blood Test CBC', 'Dr. Meera Nair', 1, 250.00, 0, 0, 0, 'N', 'N');

INSERT INTO visit (ip_no, vsd_date, visittype, doc_name, vsn_rate, vsn_disamt, vsn_copaymentper, tottax, rpc_scheme, pk_code) VALUES
    ('IP26001', '2026-12-01 10:00', 'Consultation', 'Dr. Meera Nair', 500.00, 0, 0, 0, 'N', 'N'),
    ('IP26001', '2026-12-03 10:00', 'Review', 'Dr. Meera Nair', 300.00, 50.00, 0, 0, 'N', 'N'),
    ('IP26002', '2026-12-06 09:00', 'ICU Visit', 'Dr. Rajesh Menon', 1000.00, 100.00, 10, 50.00, 'Y', 'N'),
    ('IP26003', '2026-12-11 09:00', 'Consultation', 'Dr. Meera Nair', 400.00, 0, 0, 0, 'N', 'N'),
    ('IP26004', '2026-12-13 09:00', 'Consultation', 'Dr. Suresh Babu', 600.00, 0, 0, 0, 'Y', 'Y');

INSERT INTO surgery (ip_no, sr_slno, srd_date, src_desc, amount, srn_theardis, srn_operdis, srn_opercopayamt, srn_thercopayamt, taxamount) VALUES
    ('IP26001', 1, '2026-12-02 07:00', 'Appendectomy', 25000.00, 500.00, 500.00, 0, 0, 1250.00),
    ('IP26002', 2, '2026-12-05 12:00', 'Central Line', 5000.00, 0, 0, 250.00, 250.00, 250.00),
    ('IP26003', 3, '2026-12-10 16:00', 'Suturing', 1500.00, 0, 0, 0, 0, 75.00),
    ('IP26004', 4, '2026-12-13 07:00', 'Arthroscopy', 30000.00, 1000.00, 0, 1500.00, 1500.00, 1500.00);

INSERT INTO advance (ip_no, ard_date, arn_cash, arn_cheque, arn_card, arc_description) VALUES
    ('IP26001', '2026-12-01 08:30', 10000.00, 0, 0, 'Admission advance'),
    ('IP26001', '2026-12-05 10:00', 0, 5000.00, 2000.00, 'Surgery advance'),
    ('IP26002', '2026-12-05 10:45', 20000.00, 0, 0, 'Admission advance'),
    ('IP26003', '2026-12-10 14:30', 1000.00, 0, 0, 'Admission advance'),
    ('IP26004', '2026-12-12 10:00', 0, 0, 10000.00, 'Admission advance');

INSERT INTO labbill (ip_no, bm_no, bmd_date, pdc_desc, pdn_qty, pdn_rate, bmn_disamt, rpn_copayment, bmn_refund, tottax, rettax, pk_code) VALUES
    ('IP26001', 'LB101', '2026-12-01 12:00', 'Lipid Profile', 1, 700.00, 50.00, 0, 0, 35.00, 0, 'N'),
    ('IP26001', 'LB102', '2026-12-03 12:00', 'Urine Routine', 2, 150.00, 0, 0, 100.00, 15.00, 5.00, 'N'),
    ('IP26002', 'LB103', '2026-12-05 12:30', 'ABG', 1, 900.00, 0, 90.00, 0, 45.00, 0, 'N'),
    ('IP26003', 'LB104', '2026-12-10 17:00', 'Blood Sugar', 1, 250.00, 0, 0, 0, 0, 0, 'N'),
    ('IP26004', 'LB105', '2026-12-12 13:00', 'Thyroid Profile', 1, 1100.00, 0, 110.00, 0, 55.00, 0, 'Y');

INSERT INTO pharmacybill (ip_no, bm_no, bmd_date, doc_name, bmn_gramt, bmn_disamt, bmn_mretamt, rpn_totcopayment, bmn_cessch, bmn_saletaxch, taxret, rpn_finalptpayable) VALUES
    ('IP26001', 'PH201', '2026-12-01 13:00', 'Dr. Meera Nair', 1200.00, 100.00, 100.00, 0, 0, 60.00, 5.00, 1000.00),
    ('IP26001', 'PH202', '2026-12-03 13:00', 'Dr. Meera Nair', 800.00, 0, 0, 0, 0, 40.00, 0, 800.00),
    ('IP26002', 'PH203', '2026-12-05 14:00', 'Dr. Rajesh Menon', 3000.00, 0, 500.00, 250.00, 0, 150.00, 25.00, 250.00),
    ('IP26003', 'PH204', '2026-12-10 18:00', 'Dr. Meera Nair', 300.00, 0, 0, 0, 0, 15.00, 0, 300.00),
    ('IP26004', 'PH205', '2026-12-12 14:00', 'Dr. Suresh Babu', 4200.00, 0, 0, 420.00, 0, 210.00, 0, 420.00);
