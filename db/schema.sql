-- The tables that the Billing Parameter page reads and writes, and the rows that opening it needs.
-- Loading this file again drops every table and starts from these rows.

DROP TABLE IF EXISTS pharmacy_param, phcounter, outlet, pharmacy, multihospital, hospital, pattype, regcode;

CREATE TABLE hospital (
    ho_code varchar(10) PRIMARY KEY,
    hon_decimal numeric NOT NULL DEFAULT 0,
    hoc_genericvalidation varchar(1), hoc_pattype_wise_bill varchar(1), hoc_webemr varchar(1),
    hoc_phrateupdate_all varchar(1), hoc_listallphlabbills varchar(1), hoc_printlonglogo varchar(1),
    hoc_cinnumber varchar(50),
    hoc_nonptdefault_ptcode varchar(10),
    hoc_erxurl varchar(100)
);

CREATE TABLE multihospital (
    mh_code varchar(10) PRIMARY KEY,
    mhc_nonptaddreq_bill varchar(1), mhc_creditbillvalidation varchar(1), mhc_stockadj_physicalqty varchar(1),
    mhc_ipmrpcalcbasedon varchar(1), mhc_taxonnet varchar(1), mhc_phtaxcalcinpatientmode varchar(1),
    mhc_allowprofitrlessprate varchar(1),
    mhc_gstin varchar(50)
);

CREATE TABLE pharmacy (
    ph_code varchar(10) PRIMARY KEY,
    phc_rndtype varchar(1), phc_acceptdiscountcategory varchar(1), phc_acceptauthority varchar(1),
    phc_batchselect varchar(1), phc_samepttypebill varchar(1), phc_preprint varchar(1), phc_listinindent varchar(1),
    phn_round numeric, phn_mretnlimitdays numeric,
    phc_add4 varchar(100)
);

CREATE TABLE outlet (
    ou_code varchar(10) PRIMARY KEY,
    oun_strereqdays numeric
);

CREATE TABLE phcounter (
    pc_cntrcode varchar(10) PRIMARY KEY,
    psn_lopno numeric, psn_mopno numeric, pcn_cash numeric, pcn_cash_mret numeric, pcn_crdt numeric,
    pcn_crdt_mret numeric, pcn_comp numeric, pcn_comp_mret numeric, pcn_ip numeric, pcn_ip_mret numeric,
    pcn_forward numeric, pcn_backward numeric,
    pcc_seperate varchar(1), pcc_roundall varchar(1)
);

CREATE TABLE pattype (
    pt_code varchar(10) PRIMARY KEY,
    ptc_desc varchar(50) NOT NULL
);

-- Credit-bill codes; the three values are the red, green and blue of the code's colour.
CREATE TABLE regcode (
    rg_code varchar(10) PRIMARY KEY,
    rgc_value varchar(50),
    rgn_value1 numeric, rgn_value2 numeric, rgn_value3 numeric
);

-- The parameter row of one hospital and outlet.
CREATE TABLE pharmacy_param (
    mh_code varchar(10),
    ou_code varchar(10),
    phc_ptno_req varchar(1), phc_passreq varchar(1), phc_cashtype varchar(1), phc_phwiseadvsettlement varchar(1),
    phc_credittype varchar(1), phc_barcode varchar(1), phc_complitype varchar(1), phc_stockinbill varchar(1),
    phc_ippatenttype varchar(1), phc_bill_pataddress varchar(1), phc_opcredittype varchar(1), phc_nameedit varchar(1),
    phc_validinsurance_check varchar(1), auto_prescription varchar(1), psc_prescreqfrmbill varchar(1),
    phc_colorprint varchar(1), phc_mretmark varchar(1), phc_received varchar(1), phc_ret_tobilloutletonly varchar(1),
    phc_default_balanceprint varchar(1), phc_nonstockableret varchar(1), phc_catgreq_storreq varchar(1),
    phc_multireq varchar(1), phc_outlet varchar(1), phc_directdeptissuemark varchar(1), phc_purrate_deptret varchar(1),
    psc_reqselection varchar(1), autorefresh_penreq varchar(1), phc_storereqaliasentry varchar(1),
    usc_rights_phwise varchar(1), phc_single_storeret varchar(1), phc_hideexpsupp varchar(1),
    phc_list_reordlvlitem varchar(1), psc_print varchar(1), phc_sep_cashcollection varchar(1),
    phc_insseparatebillprint varchar(1), phc_blockcreditnonregpat varchar(1), phc_stickerprint varchar(1),
    phc_qmanagtoken varchar(1), phc_mretorder varchar(1), phc_billno varchar(1), psc_bltype varchar(1),
    phc_creditbill_rgcode varchar(10),
    prescription_port varchar(10),
    phn_salesexpirygraceday numeric, psn_prescriptionform numeric, prescription_bw numeric, prescription_fw numeric,
    phn_billform numeric, psn_back numeric, psn_forw numeric, psn_totbilltocken numeric, psn_currentblltken numeric,
    psn_lcshno numeric, psn_mcshno numeric, psn_lcrdno numeric, psn_mcrdno numeric, psn_lcmpno numeric,
    psn_mcmpno numeric, psn_linpno numeric, psn_minpno numeric, phn_streqno numeric, phn_deptret numeric,
    psn_issno numeric, phn_medprod numeric, psn_stretno numeric, phn_coll numeric, psn_damagno numeric,
    psn_pettyno numeric, phn_expirylimitdays numeric, psn_cess numeric, phn_crbilldefcopy numeric,
    phn_advform numeric, pcn_creditdecround numeric,
    phd_cutoffdt date,
    phc_footer varchar(1000),
    PRIMARY KEY (mh_code, ou_code)
);

INSERT INTO hospital (ho_code, hon_decimal, hoc_genericvalidation, hoc_webemr, hoc_cinnumber, hoc_nonptdefault_ptcode)
VALUES ('H01', 3, 'Y', 'N', 'U85110KL2001PTC014567', 'GEN');

INSERT INTO multihospital (mh_code, mhc_creditbillvalidation, mhc_ipmrpcalcbasedon, mhc_taxonnet, mhc_gstin)
VALUES ('H01', 'Y', 'P', 'Y', '32AABCM1234F1Z5');

INSERT INTO pharmacy (ph_code, phc_rndtype, phc_batchselect, phc_listinindent, phn_round, phn_mretnlimitdays, phc_add4)
VALUES ('PH1', 'N', 'Y', 'S', 1, 30, 'Room 12');

INSERT INTO outlet (ou_code, oun_strereqdays) VALUES ('PH1', 7);

INSERT INTO phcounter (pc_cntrcode, psn_lopno, pcn_cash, pcn_crdt, pcn_forward, pcc_seperate, pcc_roundall)
VALUES ('C1', 120, 1500, 300, 2, 'C', 'Y');

INSERT INTO pattype (pt_code, ptc_desc) VALUES ('GEN', 'General'), ('STF', 'Staff'), ('INS', 'Insurance');

INSERT INTO regcode (rg_code, rgc_value, rgn_value1, rgn_value2, rgn_value3)
VALUES ('CR1', 'Credit', 255, 200, 0), ('CR2', 'Corporate', 120, 180, 255);

INSERT INTO pharmacy_param (mh_code, ou_code, phc_ptno_req, phc_cashtype, phc_credittype, phc_stickerprint,
    phc_insseparatebillprint, phc_mretorder, phc_billno, psc_bltype, phc_creditbill_rgcode, prescription_port,
    phn_salesexpirygraceday, psn_prescriptionform, phn_billform, psn_lcshno, phn_advform, pcn_creditdecround,
    phd_cutoffdt, phc_footer)
VALUES ('H01', 'PH1', 'Y', 'Y', 'Y', 'Y', 'Y', 'B', 'P', 'C', 'CR1', 'com1',
    15, 97, 99, 1001, 46, 0, '2026-03-31', 'Thank you. Get well soon.');
