-- Department kit issues and the child item lines issued with each kit.
CREATE TABLE kit_issue (
    issue_no    varchar(30)  PRIMARY KEY,
    issue_date  timestamp    NOT NULL,
    outlet      varchar(100) NOT NULL,
    kit_name    varchar(100) NOT NULL
);

CREATE TABLE kit_issue_child (
    issue_no     varchar(30)   NOT NULL REFERENCES kit_issue,
    itc_doctype  varchar(10)   NOT NULL,
    itc_docno    varchar(30)   NOT NULL,
    itc_slno     integer       NOT NULL,
    it_code      varchar(30)   NOT NULL,
    imc_slno     integer       NOT NULL,
    itc_desc     varchar(200)  NOT NULL,
    mcc_desc     varchar(100)  NOT NULL,
    itc_batchno  varchar(30)   NOT NULL,
    itd_expdate  date,
    sin_qty      numeric(12,2) NOT NULL,
    itn_mrp      numeric(12,2) NOT NULL,
    itc_marked   boolean       NOT NULL DEFAULT false,
    PRIMARY KEY (itc_doctype, itc_docno, itc_slno, it_code, imc_slno)
);
