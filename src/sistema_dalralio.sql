CREATE DATABASE IF NOT EXISTS sistema_dalralio;
USE sistema_dalralio;

CREATE TABLE IF NOT EXISTS gerenciadores (
    rg_gerenciador VARCHAR(20),
    nome VARCHAR(100),
    senha VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS professores (
    rg_professor VARCHAR(20),
    nome VARCHAR(100),
    senha VARCHAR(50),
    endereco VARCHAR(150),
    bairro VARCHAR(100),
    cpf VARCHAR(20),
    e_mail VARCHAR(100),
    data_nasc VARCHAR(20),
    tel_residencial VARCHAR(20),
    cep VARCHAR(10),
    materia VARCHAR(50),
    estado VARCHAR(50),
    sexo VARCHAR(20),
    rm_professor VARCHAR(20),
    tel_celular VARCHAR(20),
    cidade VARCHAR(100)
);

CREATE TABLE IF NOT EXISTS aluno (
    rg_aluno VARCHAR(20),
    nome VARCHAR(100),
    rm_aluno VARCHAR(20),
    data_nasc VARCHAR(20),
    sexo VARCHAR(20),
    cidade VARCHAR(100),
    estado VARCHAR(50),
    endereco VARCHAR(150),
    cep VARCHAR(10),
    numero VARCHAR(10),
    bairro VARCHAR(100),
    curso VARCHAR(100),
    classe VARCHAR(20)
);

CREATE TABLE IF NOT EXISTS atividades (
    codigo INT AUTO_INCREMENT PRIMARY KEY,
    classe VARCHAR(20),
    professor VARCHAR(100),
    atividade VARCHAR(1000)
);

CREATE TABLE IF NOT EXISTS notas (
    rg_aluno VARCHAR(20),
    materia VARCHAR(50),
    nota VARCHAR(10)
);
